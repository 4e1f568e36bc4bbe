<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Lista_Barramento
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tsp_Barramento = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barramento_Tsl_Qtd_Total = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Barramento_Tst_Qtd_Total = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Barramento_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barramento_Tsb_Qtd_Urbano = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barramento_Tst_Qtd_Urbano = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Barramento_Tsb_Qtd_Rural = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barramento_Tst_Qtd_Rural = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Barramento_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Barramento_Tsb_Qtd_Outros = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barramento_Tst_Qtd_Outros = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Barramento_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barramento_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barramento_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barramento_Tsddb_Opcao = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pnl_Dados = New System.Windows.Forms.Panel()
        Me.Dwg_Barramento = New System.Windows.Forms.DataGridView()
        Me.Sts_Barra_Progresso = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Progresso_Tssp_Barra = New System.Windows.Forms.ToolStripProgressBar()
        Me.Sts_Barra_Progresso_Tssl_Percentual = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Progresso_Tssl_Informacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Pnl_Ajuda = New System.Windows.Forms.Panel()
        Me.Lbl_Ajuda = New System.Windows.Forms.Label()
        Me.Tsp_Barramento.SuspendLayout()
        Me.Pnl_Dados.SuspendLayout()
        CType(Me.Dwg_Barramento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Barra_Progresso.SuspendLayout()
        Me.Pnl_Ajuda.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barramento
        '
        Me.Tsp_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Barramento.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barramento.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barramento_Tsl_Qtd_Total, Me.Tsp_Barramento_Tst_Qtd_Total, Me.Tsp_Barramento_Tss_Separator1, Me.Tsp_Barramento_Tsb_Qtd_Urbano, Me.Tsp_Barramento_Tst_Qtd_Urbano, Me.Tsp_Barramento_Tsb_Qtd_Rural, Me.Tsp_Barramento_Tst_Qtd_Rural, Me.Tsp_Barramento_Tss_Separator2, Me.Tsp_Barramento_Tsb_Qtd_Distribuidora, Me.Tsp_Barramento_Tst_Qtd_Distribuidora, Me.Tsp_Barramento_Tsb_Qtd_Outros, Me.Tsp_Barramento_Tst_Qtd_Outros, Me.Tsp_Barramento_Tss_Separator3, Me.Tsp_Barramento_Tsb_Fechar, Me.Tsp_Barramento_Tss_Separator4, Me.Tsp_Barramento_Tsddb_Opcao})
        Me.Tsp_Barramento.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barramento.Name = "Tsp_Barramento"
        Me.Tsp_Barramento.Size = New System.Drawing.Size(946, 25)
        Me.Tsp_Barramento.TabIndex = 1
        Me.Tsp_Barramento.Text = "Barra de Opções Barramento"
        '
        'Tsp_Barramento_Tsl_Qtd_Total
        '
        Me.Tsp_Barramento_Tsl_Qtd_Total.Name = "Tsp_Barramento_Tsl_Qtd_Total"
        Me.Tsp_Barramento_Tsl_Qtd_Total.Size = New System.Drawing.Size(58, 22)
        Me.Tsp_Barramento_Tsl_Qtd_Total.Text = "Qtd.Total:"
        '
        'Tsp_Barramento_Tst_Qtd_Total
        '
        Me.Tsp_Barramento_Tst_Qtd_Total.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Barramento_Tst_Qtd_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Barramento_Tst_Qtd_Total.Enabled = False
        Me.Tsp_Barramento_Tst_Qtd_Total.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Barramento_Tst_Qtd_Total.Name = "Tsp_Barramento_Tst_Qtd_Total"
        Me.Tsp_Barramento_Tst_Qtd_Total.ReadOnly = True
        Me.Tsp_Barramento_Tst_Qtd_Total.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Barramento_Tst_Qtd_Total.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Barramento_Tss_Separator1
        '
        Me.Tsp_Barramento_Tss_Separator1.Name = "Tsp_Barramento_Tss_Separator1"
        Me.Tsp_Barramento_Tss_Separator1.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Barramento_Tsb_Qtd_Urbano
        '
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.CheckOnClick = True
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.Name = "Tsp_Barramento_Tsb_Qtd_Urbano"
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.Size = New System.Drawing.Size(74, 22)
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.Text = "Urbanos:"
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Barramento_Tsb_Qtd_Urbano.ToolTipText = "Urbanos"
        '
        'Tsp_Barramento_Tst_Qtd_Urbano
        '
        Me.Tsp_Barramento_Tst_Qtd_Urbano.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Barramento_Tst_Qtd_Urbano.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Barramento_Tst_Qtd_Urbano.Enabled = False
        Me.Tsp_Barramento_Tst_Qtd_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Barramento_Tst_Qtd_Urbano.Name = "Tsp_Barramento_Tst_Qtd_Urbano"
        Me.Tsp_Barramento_Tst_Qtd_Urbano.ReadOnly = True
        Me.Tsp_Barramento_Tst_Qtd_Urbano.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Barramento_Tst_Qtd_Urbano.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Barramento_Tsb_Qtd_Rural
        '
        Me.Tsp_Barramento_Tsb_Qtd_Rural.CheckOnClick = True
        Me.Tsp_Barramento_Tsb_Qtd_Rural.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Barramento_Tsb_Qtd_Rural.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Barramento_Tsb_Qtd_Rural.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barramento_Tsb_Qtd_Rural.Name = "Tsp_Barramento_Tsb_Qtd_Rural"
        Me.Tsp_Barramento_Tsb_Qtd_Rural.Size = New System.Drawing.Size(62, 22)
        Me.Tsp_Barramento_Tsb_Qtd_Rural.Text = "Rurais:"
        Me.Tsp_Barramento_Tsb_Qtd_Rural.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Barramento_Tsb_Qtd_Rural.ToolTipText = "Rurais"
        '
        'Tsp_Barramento_Tst_Qtd_Rural
        '
        Me.Tsp_Barramento_Tst_Qtd_Rural.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Barramento_Tst_Qtd_Rural.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Barramento_Tst_Qtd_Rural.Enabled = False
        Me.Tsp_Barramento_Tst_Qtd_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Barramento_Tst_Qtd_Rural.Name = "Tsp_Barramento_Tst_Qtd_Rural"
        Me.Tsp_Barramento_Tst_Qtd_Rural.ReadOnly = True
        Me.Tsp_Barramento_Tst_Qtd_Rural.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Barramento_Tst_Qtd_Rural.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Barramento_Tss_Separator2
        '
        Me.Tsp_Barramento_Tss_Separator2.Name = "Tsp_Barramento_Tss_Separator2"
        Me.Tsp_Barramento_Tss_Separator2.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Barramento_Tsb_Qtd_Distribuidora
        '
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.CheckOnClick = True
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.Name = "Tsp_Barramento_Tsb_Qtd_Distribuidora"
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.Size = New System.Drawing.Size(98, 22)
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.Text = "Distribuidora:"
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Barramento_Tsb_Qtd_Distribuidora.ToolTipText = "Distribuidora"
        '
        'Tsp_Barramento_Tst_Qtd_Distribuidora
        '
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.Enabled = False
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.Name = "Tsp_Barramento_Tst_Qtd_Distribuidora"
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.ReadOnly = True
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Barramento_Tst_Qtd_Distribuidora.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Barramento_Tsb_Qtd_Outros
        '
        Me.Tsp_Barramento_Tsb_Qtd_Outros.CheckOnClick = True
        Me.Tsp_Barramento_Tsb_Qtd_Outros.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Barramento_Tsb_Qtd_Outros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Barramento_Tsb_Qtd_Outros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barramento_Tsb_Qtd_Outros.Name = "Tsp_Barramento_Tsb_Qtd_Outros"
        Me.Tsp_Barramento_Tsb_Qtd_Outros.Size = New System.Drawing.Size(66, 22)
        Me.Tsp_Barramento_Tsb_Qtd_Outros.Text = "Outros:"
        Me.Tsp_Barramento_Tsb_Qtd_Outros.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Barramento_Tsb_Qtd_Outros.ToolTipText = "Outros"
        '
        'Tsp_Barramento_Tst_Qtd_Outros
        '
        Me.Tsp_Barramento_Tst_Qtd_Outros.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Barramento_Tst_Qtd_Outros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Barramento_Tst_Qtd_Outros.Enabled = False
        Me.Tsp_Barramento_Tst_Qtd_Outros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Barramento_Tst_Qtd_Outros.Name = "Tsp_Barramento_Tst_Qtd_Outros"
        Me.Tsp_Barramento_Tst_Qtd_Outros.ReadOnly = True
        Me.Tsp_Barramento_Tst_Qtd_Outros.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Barramento_Tst_Qtd_Outros.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Barramento_Tss_Separator3
        '
        Me.Tsp_Barramento_Tss_Separator3.Name = "Tsp_Barramento_Tss_Separator3"
        Me.Tsp_Barramento_Tss_Separator3.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Barramento_Tsb_Fechar
        '
        Me.Tsp_Barramento_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barramento_Tsb_Fechar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barramento_Tsb_Fechar.Image = Global.Falcon_Cad.My.Resources.Resources.home
        Me.Tsp_Barramento_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barramento_Tsb_Fechar.Name = "Tsp_Barramento_Tsb_Fechar"
        Me.Tsp_Barramento_Tsb_Fechar.Size = New System.Drawing.Size(23, 22)
        Me.Tsp_Barramento_Tsb_Fechar.Text = "Fechar"
        '
        'Tsp_Barramento_Tss_Separator4
        '
        Me.Tsp_Barramento_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barramento_Tss_Separator4.Name = "Tsp_Barramento_Tss_Separator4"
        Me.Tsp_Barramento_Tss_Separator4.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Barramento_Tsddb_Opcao
        '
        Me.Tsp_Barramento_Tsddb_Opcao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barramento_Tsddb_Opcao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barramento_Tsddb_Opcao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar, Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir, Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar})
        Me.Tsp_Barramento_Tsddb_Opcao.Image = Global.Falcon_Cad.My.Resources.Resources.Opcao16x16
        Me.Tsp_Barramento_Tsddb_Opcao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barramento_Tsddb_Opcao.Name = "Tsp_Barramento_Tsddb_Opcao"
        Me.Tsp_Barramento_Tsddb_Opcao.Size = New System.Drawing.Size(29, 22)
        Me.Tsp_Barramento_Tsddb_Opcao.Text = "ToolStripDropDownButton1"
        '
        'Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar
        '
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar.Image = Global.Falcon_Cad.My.Resources.Resources.Excel16x16
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar.Name = "Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar"
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar.Text = "Exportar"
        '
        'Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir
        '
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir.Image = Global.Falcon_Cad.My.Resources.Resources.Impressora16x16
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir.Name = "Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir"
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir.Text = "Imprimir"
        '
        'Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar
        '
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar.Image = Global.Falcon_Cad.My.Resources.Resources._22
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar.Name = "Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar"
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar.Size = New System.Drawing.Size(120, 22)
        Me.Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar.Text = "Carregar"
        '
        'Pnl_Dados
        '
        Me.Pnl_Dados.Controls.Add(Me.Dwg_Barramento)
        Me.Pnl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Dados.Location = New System.Drawing.Point(0, 25)
        Me.Pnl_Dados.Name = "Pnl_Dados"
        Me.Pnl_Dados.Padding = New System.Windows.Forms.Padding(4)
        Me.Pnl_Dados.Size = New System.Drawing.Size(946, 357)
        Me.Pnl_Dados.TabIndex = 2
        '
        'Dwg_Barramento
        '
        Me.Dwg_Barramento.AllowUserToAddRows = False
        Me.Dwg_Barramento.AllowUserToDeleteRows = False
        Me.Dwg_Barramento.AllowUserToOrderColumns = True
        Me.Dwg_Barramento.AllowUserToResizeRows = False
        Me.Dwg_Barramento.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Barramento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Barramento.EnableHeadersVisualStyles = False
        Me.Dwg_Barramento.Location = New System.Drawing.Point(4, 4)
        Me.Dwg_Barramento.MultiSelect = False
        Me.Dwg_Barramento.Name = "Dwg_Barramento"
        Me.Dwg_Barramento.ReadOnly = True
        Me.Dwg_Barramento.RowHeadersVisible = False
        Me.Dwg_Barramento.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Barramento.ShowCellErrors = False
        Me.Dwg_Barramento.ShowCellToolTips = False
        Me.Dwg_Barramento.ShowEditingIcon = False
        Me.Dwg_Barramento.ShowRowErrors = False
        Me.Dwg_Barramento.Size = New System.Drawing.Size(938, 349)
        Me.Dwg_Barramento.TabIndex = 2
        '
        'Sts_Barra_Progresso
        '
        Me.Sts_Barra_Progresso.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Progresso_Tssp_Barra, Me.Sts_Barra_Progresso_Tssl_Percentual, Me.Sts_Barra_Progresso_Tssl_Informacao})
        Me.Sts_Barra_Progresso.Location = New System.Drawing.Point(0, 406)
        Me.Sts_Barra_Progresso.Name = "Sts_Barra_Progresso"
        Me.Sts_Barra_Progresso.Size = New System.Drawing.Size(946, 25)
        Me.Sts_Barra_Progresso.TabIndex = 4
        Me.Sts_Barra_Progresso.Text = "StatusStrip1"
        '
        'Sts_Barra_Progresso_Tssp_Barra
        '
        Me.Sts_Barra_Progresso_Tssp_Barra.Name = "Sts_Barra_Progresso_Tssp_Barra"
        Me.Sts_Barra_Progresso_Tssp_Barra.Size = New System.Drawing.Size(450, 19)
        '
        'Sts_Barra_Progresso_Tssl_Percentual
        '
        Me.Sts_Barra_Progresso_Tssl_Percentual.AutoSize = False
        Me.Sts_Barra_Progresso_Tssl_Percentual.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.Sts_Barra_Progresso_Tssl_Percentual.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Sts_Barra_Progresso_Tssl_Percentual.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Barra_Progresso_Tssl_Percentual.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
        Me.Sts_Barra_Progresso_Tssl_Percentual.Name = "Sts_Barra_Progresso_Tssl_Percentual"
        Me.Sts_Barra_Progresso_Tssl_Percentual.Size = New System.Drawing.Size(50, 20)
        Me.Sts_Barra_Progresso_Tssl_Percentual.Text = "100%"
        '
        'Sts_Barra_Progresso_Tssl_Informacao
        '
        Me.Sts_Barra_Progresso_Tssl_Informacao.AutoSize = False
        Me.Sts_Barra_Progresso_Tssl_Informacao.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.Sts_Barra_Progresso_Tssl_Informacao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Sts_Barra_Progresso_Tssl_Informacao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Sts_Barra_Progresso_Tssl_Informacao.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.Sts_Barra_Progresso_Tssl_Informacao.Name = "Sts_Barra_Progresso_Tssl_Informacao"
        Me.Sts_Barra_Progresso_Tssl_Informacao.Size = New System.Drawing.Size(400, 20)
        Me.Sts_Barra_Progresso_Tssl_Informacao.Text = "Processando"
        Me.Sts_Barra_Progresso_Tssl_Informacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_Ajuda
        '
        Me.Pnl_Ajuda.Controls.Add(Me.Lbl_Ajuda)
        Me.Pnl_Ajuda.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Ajuda.Location = New System.Drawing.Point(0, 382)
        Me.Pnl_Ajuda.Name = "Pnl_Ajuda"
        Me.Pnl_Ajuda.Padding = New System.Windows.Forms.Padding(4)
        Me.Pnl_Ajuda.Size = New System.Drawing.Size(946, 24)
        Me.Pnl_Ajuda.TabIndex = 5
        '
        'Lbl_Ajuda
        '
        Me.Lbl_Ajuda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lbl_Ajuda.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ajuda.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Lbl_Ajuda.Location = New System.Drawing.Point(4, 4)
        Me.Lbl_Ajuda.Name = "Lbl_Ajuda"
        Me.Lbl_Ajuda.Size = New System.Drawing.Size(938, 16)
        Me.Lbl_Ajuda.TabIndex = 0
        Me.Lbl_Ajuda.Text = "Duplo clique para o acesso aos dados do cadastro"
        Me.Lbl_Ajuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_Lista_Barramento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 431)
        Me.Controls.Add(Me.Pnl_Dados)
        Me.Controls.Add(Me.Pnl_Ajuda)
        Me.Controls.Add(Me.Sts_Barra_Progresso)
        Me.Controls.Add(Me.Tsp_Barramento)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(962, 470)
        Me.Name = "Frm_Lista_Barramento"
        Me.ShowInTaskbar = False
        Me.Text = "Lista Barramento"
        Me.Tsp_Barramento.ResumeLayout(False)
        Me.Tsp_Barramento.PerformLayout()
        Me.Pnl_Dados.ResumeLayout(False)
        CType(Me.Dwg_Barramento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Barra_Progresso.ResumeLayout(False)
        Me.Sts_Barra_Progresso.PerformLayout()
        Me.Pnl_Ajuda.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tsp_Barramento As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barramento_Tsl_Qtd_Total As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Barramento_Tst_Qtd_Total As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Barramento_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barramento_Tsb_Qtd_Urbano As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barramento_Tst_Qtd_Urbano As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Barramento_Tsb_Qtd_Rural As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barramento_Tst_Qtd_Rural As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Barramento_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barramento_Tsb_Qtd_Distribuidora As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barramento_Tst_Qtd_Distribuidora As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Barramento_Tsb_Qtd_Outros As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barramento_Tst_Qtd_Outros As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Barramento_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barramento_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Pnl_Dados As System.Windows.Forms.Panel
    Friend WithEvents Sts_Barra_Progresso As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Progresso_Tssp_Barra As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Sts_Barra_Progresso_Tssl_Percentual As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Progresso_Tssl_Informacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Pnl_Ajuda As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Ajuda As System.Windows.Forms.Label
    Friend WithEvents Dwg_Barramento As System.Windows.Forms.DataGridView
    Friend WithEvents Tsp_Barramento_Tsddb_Opcao As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Barramento_Tsddb_Opcao_Tsmi_Exportar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barramento_Tsddb_Opcao_Tsmi_Imprimir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barramento_Tsddb_Opcao_Tsmi_Carregar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barramento_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
End Class
