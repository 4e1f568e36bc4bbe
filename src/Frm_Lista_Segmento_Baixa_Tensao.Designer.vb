<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Lista_Segmento_Baixa_Tensao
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
        Me.Tsp_Segmento_Baixa_Tensao = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pnl_Dados = New System.Windows.Forms.Panel()
        Me.Dwg_Segmento_Baixa_Tensao = New System.Windows.Forms.DataGridView()
        Me.Pnl_Ajuda = New System.Windows.Forms.Panel()
        Me.Lbl_Ajuda = New System.Windows.Forms.Label()
        Me.Sts_Barra_Progresso = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Progresso_Tssp_Barra = New System.Windows.Forms.ToolStripProgressBar()
        Me.Sts_Barra_Progresso_Tssl_Percentual = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Progresso_Tssl_Informacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tsp_Segmento_Baixa_Tensao.SuspendLayout()
        Me.Pnl_Dados.SuspendLayout()
        CType(Me.Dwg_Segmento_Baixa_Tensao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Ajuda.SuspendLayout()
        Me.Sts_Barra_Progresso.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Segmento_Baixa_Tensao
        '
        Me.Tsp_Segmento_Baixa_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Segmento_Baixa_Tensao.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Segmento_Baixa_Tensao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total, Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total, Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator1, Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano, Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano, Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural, Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural, Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator2, Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora, Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora, Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros, Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros, Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator3, Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar, Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator4, Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao})
        Me.Tsp_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Segmento_Baixa_Tensao.Name = "Tsp_Segmento_Baixa_Tensao"
        Me.Tsp_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(946, 25)
        Me.Tsp_Segmento_Baixa_Tensao.TabIndex = 0
        Me.Tsp_Segmento_Baixa_Tensao.Text = "Barra de Opções Segmento Baixa Tensão"
        '
        'Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total.Name = "Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total"
        Me.Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total.Size = New System.Drawing.Size(56, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total.Text = "Km.Total:"
        '
        'Tsp_Segmento_Baixa_Tensao_Tst_Km_Total
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.Enabled = False
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.Name = "Tsp_Segmento_Baixa_Tensao_Tst_Km_Total"
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.ReadOnly = True
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Total.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Segmento_Baixa_Tensao_Tss_Separator1
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator1.Name = "Tsp_Segmento_Baixa_Tensao_Tss_Separator1"
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator1.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.CheckOnClick = True
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.Image = My.Resources.Resources.filtro16x16
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.Name = "Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.Size = New System.Drawing.Size(74, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.Text = "Urbanos:"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano.ToolTipText = "Urbanos"
        '
        'Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.Enabled = False
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.Name = "Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano"
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.ReadOnly = True
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.CheckOnClick = True
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.Image = My.Resources.Resources.filtro16x16
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.Name = "Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.Size = New System.Drawing.Size(62, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.Text = "Rurais:"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural.ToolTipText = "Rurais"
        '
        'Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.Enabled = False
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.Name = "Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural"
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.ReadOnly = True
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Segmento_Baixa_Tensao_Tss_Separator2
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator2.Name = "Tsp_Segmento_Baixa_Tensao_Tss_Separator2"
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator2.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.CheckOnClick = True
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.Image = My.Resources.Resources.filtro16x16
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.Name = "Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.Size = New System.Drawing.Size(98, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.Text = "Distribuidora:"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora.ToolTipText = "Distribuidora"
        '
        'Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.Enabled = False
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.Name = "Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora"
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.ReadOnly = True
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.CheckOnClick = True
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.Image = My.Resources.Resources.filtro16x16
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.Name = "Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.Size = New System.Drawing.Size(66, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.Text = "Outros:"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros.ToolTipText = "Outros"
        '
        'Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.Enabled = False
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.Name = "Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros"
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.ReadOnly = True
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.Size = New System.Drawing.Size(100, 25)
        Me.Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Segmento_Baixa_Tensao_Tss_Separator3
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator3.Name = "Tsp_Segmento_Baixa_Tensao_Tss_Separator3"
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator3.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Segmento_Baixa_Tensao_Tsb_Fechar
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.Name = "Tsp_Segmento_Baixa_Tensao_Tsb_Fechar"
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.Size = New System.Drawing.Size(23, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsb_Fechar.Text = "Fechar"
        '
        'Tsp_Segmento_Baixa_Tensao_Tss_Separator4
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator4.Name = "Tsp_Segmento_Baixa_Tensao_Tss_Separator4"
        Me.Tsp_Segmento_Baixa_Tensao_Tss_Separator4.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar, Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir, Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar})
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.Image = My.Resources.Resources.Opcao16x16
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.Name = "Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao"
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.Size = New System.Drawing.Size(29, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao.Text = "ToolStripDropDownButton1"
        '
        'Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar.Image = My.Resources.Resources.Excel16x16
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar.Name = "Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar"
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar.Size = New System.Drawing.Size(180, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar.Text = "Exportar"
        '
        'Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir.Image = My.Resources.Resources.Impressora16x16
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir.Name = "Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir"
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir.Size = New System.Drawing.Size(180, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir.Text = "Imprimir"
        '
        'Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar
        '
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar.Image = My.Resources.Resources._22
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar.Name = "Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar"
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar.Size = New System.Drawing.Size(180, 22)
        Me.Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar.Text = "Carregar"
        '
        'Pnl_Dados
        '
        Me.Pnl_Dados.Controls.Add(Me.Dwg_Segmento_Baixa_Tensao)
        Me.Pnl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Dados.Location = New System.Drawing.Point(0, 25)
        Me.Pnl_Dados.Name = "Pnl_Dados"
        Me.Pnl_Dados.Padding = New System.Windows.Forms.Padding(4)
        Me.Pnl_Dados.Size = New System.Drawing.Size(946, 357)
        Me.Pnl_Dados.TabIndex = 1
        '
        'Dwg_Segmento_Baixa_Tensao
        '
        Me.Dwg_Segmento_Baixa_Tensao.AllowUserToAddRows = False
        Me.Dwg_Segmento_Baixa_Tensao.AllowUserToDeleteRows = False
        Me.Dwg_Segmento_Baixa_Tensao.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Baixa_Tensao.AllowUserToResizeRows = False
        Me.Dwg_Segmento_Baixa_Tensao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Baixa_Tensao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Baixa_Tensao.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(4, 4)
        Me.Dwg_Segmento_Baixa_Tensao.MultiSelect = False
        Me.Dwg_Segmento_Baixa_Tensao.Name = "Dwg_Segmento_Baixa_Tensao"
        Me.Dwg_Segmento_Baixa_Tensao.ReadOnly = True
        Me.Dwg_Segmento_Baixa_Tensao.RowHeadersVisible = False
        Me.Dwg_Segmento_Baixa_Tensao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Baixa_Tensao.ShowCellErrors = False
        Me.Dwg_Segmento_Baixa_Tensao.ShowCellToolTips = False
        Me.Dwg_Segmento_Baixa_Tensao.ShowEditingIcon = False
        Me.Dwg_Segmento_Baixa_Tensao.ShowRowErrors = False
        Me.Dwg_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(938, 349)
        Me.Dwg_Segmento_Baixa_Tensao.TabIndex = 0
        '
        'Pnl_Ajuda
        '
        Me.Pnl_Ajuda.Controls.Add(Me.Lbl_Ajuda)
        Me.Pnl_Ajuda.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Ajuda.Location = New System.Drawing.Point(0, 382)
        Me.Pnl_Ajuda.Name = "Pnl_Ajuda"
        Me.Pnl_Ajuda.Padding = New System.Windows.Forms.Padding(4)
        Me.Pnl_Ajuda.Size = New System.Drawing.Size(946, 24)
        Me.Pnl_Ajuda.TabIndex = 2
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
        'Sts_Barra_Progresso
        '
        Me.Sts_Barra_Progresso.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Progresso_Tssp_Barra, Me.Sts_Barra_Progresso_Tssl_Percentual, Me.Sts_Barra_Progresso_Tssl_Informacao})
        Me.Sts_Barra_Progresso.Location = New System.Drawing.Point(0, 406)
        Me.Sts_Barra_Progresso.Name = "Sts_Barra_Progresso"
        Me.Sts_Barra_Progresso.Size = New System.Drawing.Size(946, 25)
        Me.Sts_Barra_Progresso.TabIndex = 3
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
        Me.Sts_Barra_Progresso_Tssl_Percentual.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        Me.Sts_Barra_Progresso_Tssl_Informacao.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Sts_Barra_Progresso_Tssl_Informacao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Sts_Barra_Progresso_Tssl_Informacao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Sts_Barra_Progresso_Tssl_Informacao.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.Sts_Barra_Progresso_Tssl_Informacao.Name = "Sts_Barra_Progresso_Tssl_Informacao"
        Me.Sts_Barra_Progresso_Tssl_Informacao.Size = New System.Drawing.Size(400, 20)
        Me.Sts_Barra_Progresso_Tssl_Informacao.Text = "Processando"
        Me.Sts_Barra_Progresso_Tssl_Informacao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_Lista_Segmento_Baixa_Tensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 431)
        Me.Controls.Add(Me.Pnl_Dados)
        Me.Controls.Add(Me.Pnl_Ajuda)
        Me.Controls.Add(Me.Sts_Barra_Progresso)
        Me.Controls.Add(Me.Tsp_Segmento_Baixa_Tensao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(962, 470)
        Me.Name = "Frm_Lista_Segmento_Baixa_Tensao"
        Me.ShowInTaskbar = False
        Me.Text = "Lista Segmento de Baixa Tensão"
        Me.Tsp_Segmento_Baixa_Tensao.ResumeLayout(False)
        Me.Tsp_Segmento_Baixa_Tensao.PerformLayout()
        Me.Pnl_Dados.ResumeLayout(False)
        CType(Me.Dwg_Segmento_Baixa_Tensao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Ajuda.ResumeLayout(False)
        Me.Sts_Barra_Progresso.ResumeLayout(False)
        Me.Sts_Barra_Progresso.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tsp_Segmento_Baixa_Tensao As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsl_Km_Total As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tst_Km_Total As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsb_Km_Urbano As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tst_Km_Urbano As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsb_Km_Rural As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tst_Km_Rural As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsb_Km_Distribuidora As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tst_Km_Distribuidora As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsb_Km_Outros As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tst_Km_Outros As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Pnl_Dados As System.Windows.Forms.Panel
    Friend WithEvents Pnl_Ajuda As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Ajuda As System.Windows.Forms.Label
    Friend WithEvents Sts_Barra_Progresso As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Progresso_Tssp_Barra As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Sts_Barra_Progresso_Tssl_Percentual As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Progresso_Tssl_Informacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Dwg_Segmento_Baixa_Tensao As System.Windows.Forms.DataGridView
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Exportar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Imprimir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Segmento_Baixa_Tensao_Tsddb_Opcao_Tsmi_Carregar As System.Windows.Forms.ToolStripMenuItem
End Class
