Partial Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Location = New System.Drawing.Point(0, 425)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Name = "Pnl_Ramal_Ligacao_Laudo_Almox_Total"
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.Size = New System.Drawing.Size(928, 28)
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.TabIndex = 2
        '
        'Txt_Ramal_Ligacao_Laudo_Total_Quilos
        '
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.Location = New System.Drawing.Point(779, 3)
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.MaxLength = 17
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.Name = "Txt_Ramal_Ligacao_Laudo_Total_Quilos"
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.TabIndex = 3
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.TabStop = False
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.Text = "0,00000"
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ramal_Ligacao_Laudo_Total_Metros
        '
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.Location = New System.Drawing.Point(571, 3)
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.MaxLength = 17
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.Name = "Txt_Ramal_Ligacao_Laudo_Total_Metros"
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.TabIndex = 1
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.TabStop = False
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.Text = "0,00"
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Ramal_Ligacao_Laudo_Total_Metros
        '
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.Location = New System.Drawing.Point(490, 7)
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.Name = "Lbl_Ramal_Ligacao_Laudo_Total_Metros"
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.TabIndex = 0
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.Text = "Total Metros:"
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Laudo_Total_Quilos
        '
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.Location = New System.Drawing.Point(701, 7)
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.Name = "Lbl_Ramal_Ligacao_Laudo_Total_Quilos"
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.TabIndex = 2
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.Text = "Total Quilos:"
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado
        '
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.Controls.Add(Me.Pnl_Ramal_Ligacao_Saida_Almox)
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.Name = "Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado"
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.Size = New System.Drawing.Size(934, 459)
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.TabIndex = 2
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.Text = "Almox. - Saída"
        '
        'Pnl_Ramal_Ligacao_Saida_Almox
        '
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Controls.Add(Me.Tlp_Ramal_Ligacao_Saida_Dmv)
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Controls.Add(Me.Pnl_Ramal_Ligacao_Saida_Almox_Total)
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Controls.Add(Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados)
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Location = New System.Drawing.Point(3, 3)
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Name = "Pnl_Ramal_Ligacao_Saida_Almox"
        Me.Pnl_Ramal_Ligacao_Saida_Almox.Size = New System.Drawing.Size(928, 453)
        Me.Pnl_Ramal_Ligacao_Saida_Almox.TabIndex = 0
        '
        'Tlp_Ramal_Ligacao_Saida_Dmv
        '
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ColumnCount = 2
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Controls.Add(Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action, 0, 0)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Controls.Add(Me.Dwg_Ramal_Ligacao_Saida_Dmv, 1, 0)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(0, 60)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Name = "Tlp_Ramal_Ligacao_Saida_Dmv"
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.RowCount = 1
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(928, 365)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.TabIndex = 1
        '
        'Tlp_Ramal_Ligacao_Saida_Dmv_Action
        '
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.ColumnCount = 1
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Controls.Add(Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv, 0, 0)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Controls.Add(Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv, 0, 1)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Name = "Tlp_Ramal_Ligacao_Saida_Dmv_Action"
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.RowCount = 2
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.Size = New System.Drawing.Size(41, 99)
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.TabIndex = 0
        '
        'Dwg_Ramal_Ligacao_Saida_Dmv
        '
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(47, 0)
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Name = "Dwg_Ramal_Ligacao_Saida_Dmv"
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ReadOnly = True
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.RowHeadersVisible = False
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.ShowCellToolTips = False
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(881, 365)
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.TabIndex = 1
        Me.Dwg_Ramal_Ligacao_Saida_Dmv.TabStop = False
        '
        'Pnl_Ramal_Ligacao_Saida_Almox_Total
        '
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Controls.Add(Me.Txt_Ramal_Ligacao_Saida_Total_Quilos)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Controls.Add(Me.Txt_Ramal_Ligacao_Saida_Total_Metros)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Controls.Add(Me.Lbl_Ramal_Ligacao_Saida_Total_Metros)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Controls.Add(Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Location = New System.Drawing.Point(0, 425)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Name = "Pnl_Ramal_Ligacao_Saida_Almox_Total"
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.Size = New System.Drawing.Size(928, 28)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.TabIndex = 2
        '
        'Txt_Ramal_Ligacao_Saida_Total_Quilos
        '
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.Location = New System.Drawing.Point(779, 3)
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.MaxLength = 17
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.Name = "Txt_Ramal_Ligacao_Saida_Total_Quilos"
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.TabIndex = 3
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.TabStop = False
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.Text = "0,00000"
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ramal_Ligacao_Saida_Total_Metros
        '
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.Location = New System.Drawing.Point(571, 3)
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.MaxLength = 17
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.Name = "Txt_Ramal_Ligacao_Saida_Total_Metros"
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.TabIndex = 1
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.TabStop = False
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.Text = "0,00"
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Ramal_Ligacao_Saida_Total_Metros
        '
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.Location = New System.Drawing.Point(490, 7)
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.Name = "Lbl_Ramal_Ligacao_Saida_Total_Metros"
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.TabIndex = 0
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.Text = "Total Metros:"
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Saida_Total_Quilos
        '
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.Location = New System.Drawing.Point(701, 7)
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.Name = "Lbl_Ramal_Ligacao_Saida_Total_Quilos"
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.TabIndex = 2
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.Text = "Total Quilos:"
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Ramal_Ligacao_Saida_Almox_Dados
        '
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Ds_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Saida)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Data_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Id_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Data_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Controls.Add(Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Margin = New System.Windows.Forms.Padding(1)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Name = "Pnl_Ramal_Ligacao_Saida_Almox_Dados"
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.Size = New System.Drawing.Size(928, 60)
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.TabIndex = 0
        '
        'Btn_Ramal_Ligacao_Localiza_Outra_Saida
        '
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.Name = "Btn_Ramal_Ligacao_Localiza_Outra_Saida"
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.TabIndex = 2
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox
        '
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(899, 32)
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.MaxLength = 20
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Name = "Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox"
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.TabIndex = 14
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Text = "0"
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox.Visible = False
        '
        'Txt_Ramal_Ligacao_Ds_Saida_Almox
        '
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.Location = New System.Drawing.Point(209, 3)
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.Name = "Txt_Ramal_Ligacao_Ds_Saida_Almox"
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.Size = New System.Drawing.Size(717, 23)
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.TabIndex = 3
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox.TabStop = False
        '
        'Lbl_Ramal_Ligacao_Saida
        '
        Me.Lbl_Ramal_Ligacao_Saida.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl_Ramal_Ligacao_Saida.Location = New System.Drawing.Point(6, 7)
        Me.Lbl_Ramal_Ligacao_Saida.Name = "Lbl_Ramal_Ligacao_Saida"
        Me.Lbl_Ramal_Ligacao_Saida.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Ramal_Ligacao_Saida.TabIndex = 0
        Me.Lbl_Ramal_Ligacao_Saida.Text = "Cód.:"
        Me.Lbl_Ramal_Ligacao_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Data_Requisicao_Almox
        '
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.Location = New System.Drawing.Point(6, 36)
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.Name = "Lbl_Ramal_Ligacao_Data_Requisicao_Almox"
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.TabIndex = 4
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.Text = "Lancto:"
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Data_Saida_Almox
        '
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.Location = New System.Drawing.Point(132, 36)
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.Name = "Lbl_Ramal_Ligacao_Data_Saida_Almox"
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.TabIndex = 6
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.Text = "Saída:"
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox
        '
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(677, 36)
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Name = "Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox"
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.TabIndex = 12
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Text = "Tipo:"
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox
        '
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(716, 32)
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.MaxLength = 10
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Name = "Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox"
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(210, 23)
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.TabIndex = 13
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox
        '
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(535, 32)
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Name = "Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox"
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.TabIndex = 11
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Ramal_Ligacao_Id_Saida_Almox
        '
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Location = New System.Drawing.Point(54, 3)
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.MaxLength = 20
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Name = "Txt_Ramal_Ligacao_Id_Saida_Almox"
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.TabIndex = 1
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.Text = "0"
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox
        '
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(457, 36)
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Name = "Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox"
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.TabIndex = 10
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ramal_Ligacao_Ordem_Saida_Almox
        '
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.Location = New System.Drawing.Point(315, 32)
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.Name = "Txt_Ramal_Ligacao_Ordem_Saida_Almox"
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.TabIndex = 9
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Ramal_Ligacao_Data_Saida_Almox
        '
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.Location = New System.Drawing.Point(184, 32)
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.Name = "Txt_Ramal_Ligacao_Data_Saida_Almox"
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.TabIndex = 7
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.TabStop = False
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ramal_Ligacao_Data_Requisicao_Almox
        '
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.Location = New System.Drawing.Point(54, 32)
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.MaxLength = 255
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.Name = "Txt_Ramal_Ligacao_Data_Requisicao_Almox"
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.ReadOnly = True
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.TabIndex = 5
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.TabStop = False
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ramal_Ligacao_Ordem_Saida_Almox
        '
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.Location = New System.Drawing.Point(262, 36)
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.Name = "Lbl_Ramal_Ligacao_Ordem_Saida_Almox"
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.TabIndex = 8
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.Text = "Ordem:"
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Eq_Medidor
        '
        Me.Tcl_Dados_Tpg_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Eq_Medidor.Controls.Add(Me.Tcl_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Eq_Medidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Eq_Medidor.Name = "Tcl_Dados_Tpg_Eq_Medidor"
        Me.Tcl_Dados_Tpg_Eq_Medidor.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Eq_Medidor.Size = New System.Drawing.Size(948, 493)
        Me.Tcl_Dados_Tpg_Eq_Medidor.TabIndex = 2
        Me.Tcl_Dados_Tpg_Eq_Medidor.Text = "Eq.Medidor"
        '
        'Tcl_Eq_Medidor
        '
        Me.Tcl_Eq_Medidor.Controls.Add(Me.Tcl_Eq_Medidor_Tpg_Dados)
        Me.Tcl_Eq_Medidor.Controls.Add(Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado)
        Me.Tcl_Eq_Medidor.Controls.Add(Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado)
        Me.Tcl_Eq_Medidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Eq_Medidor.Location = New System.Drawing.Point(3, 3)
        Me.Tcl_Eq_Medidor.Name = "Tcl_Eq_Medidor"
        Me.Tcl_Eq_Medidor.SelectedIndex = 0
        Me.Tcl_Eq_Medidor.Size = New System.Drawing.Size(942, 487)
        Me.Tcl_Eq_Medidor.TabIndex = 0
        '
        'Tcl_Eq_Medidor_Tpg_Dados
        '
        Me.Tcl_Eq_Medidor_Tpg_Dados.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Eq_Medidor_Dt_Instalacao)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Eq_Medidor_Dt_Instalacao)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Eq_Medidor_Dt_Retirado)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Eq_Medidor_Dt_Retirado)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Id_Situacao_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Sg_Situacao_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Situacao_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Ds_Situacao_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Chk_Sucata_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Btn_Eq_Medidor_Localiza_Outra_Saida)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Eq_Medidor_Saida)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Eq_Medidor_Ds_Saida_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Eq_Medidor_Id_Saida_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Btn_Eq_Medidor_Localiza_Outro_Laudo)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Eq_Medidor_Laudo)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Eq_Medidor_Ds_Laudo_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Eq_Medidor_Id_Laudo_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Id_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Ds_Tipo_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Id_Tipo_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Tipo_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Id_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Sg_Tipo_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Ds_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Sg_Grandeza_Medida_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Sg_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Ds_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Grandeza_Medida_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Sg_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Ds_Grandeza_Medida_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Lbl_Material_Almox)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Controls.Add(Me.Txt_Id_Grandeza_Medida_Eq_Medidor)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Name = "Tcl_Eq_Medidor_Tpg_Dados"
        Me.Tcl_Eq_Medidor_Tpg_Dados.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Eq_Medidor_Tpg_Dados.Size = New System.Drawing.Size(934, 459)
        Me.Tcl_Eq_Medidor_Tpg_Dados.TabIndex = 0
        Me.Tcl_Eq_Medidor_Tpg_Dados.Text = "Dados"
        '
        'Txt_Eq_Medidor_Dt_Instalacao
        '
        Me.Txt_Eq_Medidor_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Eq_Medidor_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Dt_Instalacao.Location = New System.Drawing.Point(856, 33)
        Me.Txt_Eq_Medidor_Dt_Instalacao.MaxLength = 255
        Me.Txt_Eq_Medidor_Dt_Instalacao.Name = "Txt_Eq_Medidor_Dt_Instalacao"
        Me.Txt_Eq_Medidor_Dt_Instalacao.ReadOnly = True
        Me.Txt_Eq_Medidor_Dt_Instalacao.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Eq_Medidor_Dt_Instalacao.TabIndex = 9
        Me.Txt_Eq_Medidor_Dt_Instalacao.TabStop = False
        Me.Txt_Eq_Medidor_Dt_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Eq_Medidor_Dt_Instalacao
        '
        Me.Lbl_Eq_Medidor_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Eq_Medidor_Dt_Instalacao.AutoSize = True
        Me.Lbl_Eq_Medidor_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Dt_Instalacao.Location = New System.Drawing.Point(769, 37)
        Me.Lbl_Eq_Medidor_Dt_Instalacao.Name = "Lbl_Eq_Medidor_Dt_Instalacao"
        Me.Lbl_Eq_Medidor_Dt_Instalacao.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Eq_Medidor_Dt_Instalacao.TabIndex = 8
        Me.Lbl_Eq_Medidor_Dt_Instalacao.Text = "Últ.Instalação:"
        Me.Lbl_Eq_Medidor_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Eq_Medidor_Dt_Retirado
        '
        Me.Txt_Eq_Medidor_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Eq_Medidor_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Dt_Retirado.Location = New System.Drawing.Point(856, 4)
        Me.Txt_Eq_Medidor_Dt_Retirado.MaxLength = 255
        Me.Txt_Eq_Medidor_Dt_Retirado.Name = "Txt_Eq_Medidor_Dt_Retirado"
        Me.Txt_Eq_Medidor_Dt_Retirado.ReadOnly = True
        Me.Txt_Eq_Medidor_Dt_Retirado.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Eq_Medidor_Dt_Retirado.TabIndex = 5
        Me.Txt_Eq_Medidor_Dt_Retirado.TabStop = False
        Me.Txt_Eq_Medidor_Dt_Retirado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Eq_Medidor_Dt_Retirado
        '
        Me.Lbl_Eq_Medidor_Dt_Retirado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Eq_Medidor_Dt_Retirado.AutoSize = True
        Me.Lbl_Eq_Medidor_Dt_Retirado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Dt_Retirado.Location = New System.Drawing.Point(779, 8)
        Me.Lbl_Eq_Medidor_Dt_Retirado.Name = "Lbl_Eq_Medidor_Dt_Retirado"
        Me.Lbl_Eq_Medidor_Dt_Retirado.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Eq_Medidor_Dt_Retirado.TabIndex = 4
        Me.Lbl_Eq_Medidor_Dt_Retirado.Text = "Últ.Retirada:"
        Me.Lbl_Eq_Medidor_Dt_Retirado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Situacao_Eq_Medidor
        '
        Me.Txt_Id_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Eq_Medidor.Location = New System.Drawing.Point(73, 62)
        Me.Txt_Id_Situacao_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Situacao_Eq_Medidor.Name = "Txt_Id_Situacao_Eq_Medidor"
        Me.Txt_Id_Situacao_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Situacao_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Eq_Medidor.TabIndex = 11
        Me.Txt_Id_Situacao_Eq_Medidor.TabStop = False
        Me.Txt_Id_Situacao_Eq_Medidor.Text = "0"
        Me.Txt_Id_Situacao_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Eq_Medidor
        '
        Me.Txt_Sg_Situacao_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Eq_Medidor.Location = New System.Drawing.Point(209, 62)
        Me.Txt_Sg_Situacao_Eq_Medidor.MaxLength = 2
        Me.Txt_Sg_Situacao_Eq_Medidor.Name = "Txt_Sg_Situacao_Eq_Medidor"
        Me.Txt_Sg_Situacao_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Situacao_Eq_Medidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Situacao_Eq_Medidor.TabIndex = 12
        Me.Txt_Sg_Situacao_Eq_Medidor.TabStop = False
        Me.Txt_Sg_Situacao_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Eq_Medidor
        '
        Me.Lbl_Situacao_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Eq_Medidor.AutoSize = True
        Me.Lbl_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Eq_Medidor.Location = New System.Drawing.Point(6, 66)
        Me.Lbl_Situacao_Eq_Medidor.Name = "Lbl_Situacao_Eq_Medidor"
        Me.Lbl_Situacao_Eq_Medidor.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Eq_Medidor.TabIndex = 10
        Me.Lbl_Situacao_Eq_Medidor.Text = "Situação:"
        Me.Lbl_Situacao_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Eq_Medidor
        '
        Me.Txt_Ds_Situacao_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Eq_Medidor.Location = New System.Drawing.Point(258, 62)
        Me.Txt_Ds_Situacao_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Situacao_Eq_Medidor.Name = "Txt_Ds_Situacao_Eq_Medidor"
        Me.Txt_Ds_Situacao_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Situacao_Eq_Medidor.Size = New System.Drawing.Size(670, 23)
        Me.Txt_Ds_Situacao_Eq_Medidor.TabIndex = 13
        Me.Txt_Ds_Situacao_Eq_Medidor.TabStop = False
        '
        'Chk_Sucata_Eq_Medidor
        '
        Me.Chk_Sucata_Eq_Medidor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Sucata_Eq_Medidor.AutoSize = True
        Me.Chk_Sucata_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Sucata_Eq_Medidor.Location = New System.Drawing.Point(856, 265)
        Me.Chk_Sucata_Eq_Medidor.Name = "Chk_Sucata_Eq_Medidor"
        Me.Chk_Sucata_Eq_Medidor.Size = New System.Drawing.Size(61, 19)
        Me.Chk_Sucata_Eq_Medidor.TabIndex = 37
        Me.Chk_Sucata_Eq_Medidor.Text = "Sucata"
        Me.Chk_Sucata_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Lbl_Eq_Medidor_Saida
        '
        Me.Lbl_Eq_Medidor_Saida.AutoSize = True
        Me.Lbl_Eq_Medidor_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Saida.Location = New System.Drawing.Point(6, 240)
        Me.Lbl_Eq_Medidor_Saida.Name = "Lbl_Eq_Medidor_Saida"
        Me.Lbl_Eq_Medidor_Saida.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Eq_Medidor_Saida.TabIndex = 33
        Me.Lbl_Eq_Medidor_Saida.Text = "Requisição:"
        Me.Lbl_Eq_Medidor_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Eq_Medidor_Ds_Saida_Almox
        '
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.Location = New System.Drawing.Point(238, 236)
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.Name = "Txt_Eq_Medidor_Ds_Saida_Almox"
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.Size = New System.Drawing.Size(690, 23)
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.TabIndex = 36
        Me.Txt_Eq_Medidor_Ds_Saida_Almox.TabStop = False
        '
        'Txt_Eq_Medidor_Id_Saida_Almox
        '
        Me.Txt_Eq_Medidor_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Id_Saida_Almox.Location = New System.Drawing.Point(73, 236)
        Me.Txt_Eq_Medidor_Id_Saida_Almox.MaxLength = 20
        Me.Txt_Eq_Medidor_Id_Saida_Almox.Name = "Txt_Eq_Medidor_Id_Saida_Almox"
        Me.Txt_Eq_Medidor_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Eq_Medidor_Id_Saida_Almox.TabIndex = 34
        Me.Txt_Eq_Medidor_Id_Saida_Almox.Text = "0"
        Me.Txt_Eq_Medidor_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Eq_Medidor_Laudo
        '
        Me.Lbl_Eq_Medidor_Laudo.AutoSize = True
        Me.Lbl_Eq_Medidor_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Eq_Medidor_Laudo.Location = New System.Drawing.Point(6, 211)
        Me.Lbl_Eq_Medidor_Laudo.Name = "Lbl_Eq_Medidor_Laudo"
        Me.Lbl_Eq_Medidor_Laudo.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Eq_Medidor_Laudo.TabIndex = 29
        Me.Lbl_Eq_Medidor_Laudo.Text = "Laudo:"
        Me.Lbl_Eq_Medidor_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Eq_Medidor_Ds_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.Location = New System.Drawing.Point(238, 207)
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.Name = "Txt_Eq_Medidor_Ds_Laudo_Almox"
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.Size = New System.Drawing.Size(690, 23)
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.TabIndex = 32
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox.TabStop = False
        '
        'Txt_Eq_Medidor_Id_Laudo_Almox
        '
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.Location = New System.Drawing.Point(73, 207)
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.MaxLength = 20
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.Name = "Txt_Eq_Medidor_Id_Laudo_Almox"
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.TabIndex = 30
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.Text = "0"
        Me.Txt_Eq_Medidor_Id_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
    End Sub

End Class
