<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Lista_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tsp_Un_Consumidor = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsddb_Opcao = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pnl_Dados = New System.Windows.Forms.Panel()
        Me.Dwg_Un_Consumidor = New System.Windows.Forms.DataGridView()
        Me.Sts_Barra_Progresso = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Progresso_Tssp_Barra = New System.Windows.Forms.ToolStripProgressBar()
        Me.Sts_Barra_Progresso_Tssl_Percentual = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Progresso_Tssl_Informacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Pnl_Ajuda = New System.Windows.Forms.Panel()
        Me.Lbl_Ajuda = New System.Windows.Forms.Label()
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Un_Consumidor.SuspendLayout()
        Me.Pnl_Dados.SuspendLayout()
        CType(Me.Dwg_Un_Consumidor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Barra_Progresso.SuspendLayout()
        Me.Pnl_Ajuda.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Un_Consumidor
        '
        Me.Tsp_Un_Consumidor.AutoSize = False
        Me.Tsp_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Un_Consumidor.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Un_Consumidor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Un_Consumidor_Tsl_Qtd_Total, Me.Tsp_Un_Consumidor_Tst_Qtd_Total, Me.Tsp_Un_Consumidor_Tss_Separator1, Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano, Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano, Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural, Me.Tsp_Un_Consumidor_Tst_Qtd_Rural, Me.Tsp_Un_Consumidor_Tss_Separator2, Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao, Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao, Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao, Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao, Me.Tsp_Un_Consumidor_Tss_Separator3, Me.Tsp_Un_Consumidor_Tsb_Fechar, Me.Tsp_Un_Consumidor_Tss_Separator4, Me.Tsp_Un_Consumidor_Tsddb_Opcao})
        Me.Tsp_Un_Consumidor.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Un_Consumidor.Name = "Tsp_Un_Consumidor"
        Me.Tsp_Un_Consumidor.Size = New System.Drawing.Size(946, 28)
        Me.Tsp_Un_Consumidor.TabIndex = 0
        Me.Tsp_Un_Consumidor.Text = "Barra de Opções Unidade Consumidora"
        '
        'Tsp_Un_Consumidor_Tsl_Qtd_Total
        '
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total.Name = "Tsp_Un_Consumidor_Tsl_Qtd_Total"
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total.Size = New System.Drawing.Size(58, 25)
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total.Text = "Qtd.Total:"
        '
        'Tsp_Un_Consumidor_Tst_Qtd_Total
        '
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.Enabled = False
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.Name = "Tsp_Un_Consumidor_Tst_Qtd_Total"
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.ReadOnly = True
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Consumidor_Tss_Separator1
        '
        Me.Tsp_Un_Consumidor_Tss_Separator1.Name = "Tsp_Un_Consumidor_Tss_Separator1"
        Me.Tsp_Un_Consumidor_Tss_Separator1.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Consumidor_Tsb_Qtd_Urbano
        '
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.CheckOnClick = True
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.Name = "Tsp_Un_Consumidor_Tsb_Qtd_Urbano"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.Size = New System.Drawing.Size(74, 25)
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.Text = "Urbanos:"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Urbano.ToolTipText = "Urbanos"
        '
        'Tsp_Un_Consumidor_Tst_Qtd_Urbano
        '
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.Enabled = False
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.Name = "Tsp_Un_Consumidor_Tst_Qtd_Urbano"
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.ReadOnly = True
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Consumidor_Tsb_Qtd_Rural
        '
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.CheckOnClick = True
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.Name = "Tsp_Un_Consumidor_Tsb_Qtd_Rural"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.Size = New System.Drawing.Size(62, 25)
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.Text = "Rurais:"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Rural.ToolTipText = "Rurais"
        '
        'Tsp_Un_Consumidor_Tst_Qtd_Rural
        '
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.Enabled = False
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.Name = "Tsp_Un_Consumidor_Tst_Qtd_Rural"
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.ReadOnly = True
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Consumidor_Tss_Separator2
        '
        Me.Tsp_Un_Consumidor_Tss_Separator2.Name = "Tsp_Un_Consumidor_Tss_Separator2"
        Me.Tsp_Un_Consumidor_Tss_Separator2.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao
        '
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.CheckOnClick = True
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.Name = "Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.Size = New System.Drawing.Size(75, 25)
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.Text = "Média T.:"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.ToolTipText = "Distribuidora"
        '
        'Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao
        '
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.Enabled = False
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.Name = "Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao"
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.ReadOnly = True
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao
        '
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.CheckOnClick = True
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.filtro16x16
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.Name = "Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.Size = New System.Drawing.Size(70, 25)
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.Text = "Baixa T.:"
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.ToolTipText = "Outros"
        '
        'Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao
        '
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.Enabled = False
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.Name = "Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao"
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.ReadOnly = True
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Consumidor_Tss_Separator3
        '
        Me.Tsp_Un_Consumidor_Tss_Separator3.Name = "Tsp_Un_Consumidor_Tss_Separator3"
        Me.Tsp_Un_Consumidor_Tss_Separator3.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Consumidor_Tsb_Fechar
        '
        Me.Tsp_Un_Consumidor_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Un_Consumidor_Tsb_Fechar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Un_Consumidor_Tsb_Fechar.Image = Global.Falcon_Cad.My.Resources.Resources.home
        Me.Tsp_Un_Consumidor_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Fechar.Name = "Tsp_Un_Consumidor_Tsb_Fechar"
        Me.Tsp_Un_Consumidor_Tsb_Fechar.Size = New System.Drawing.Size(23, 25)
        Me.Tsp_Un_Consumidor_Tsb_Fechar.Text = "Fechar"
        '
        'Tsp_Un_Consumidor_Tss_Separator4
        '
        Me.Tsp_Un_Consumidor_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Un_Consumidor_Tss_Separator4.Name = "Tsp_Un_Consumidor_Tss_Separator4"
        Me.Tsp_Un_Consumidor_Tss_Separator4.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Consumidor_Tsddb_Opcao
        '
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar, Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir, Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar, Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tss_Separator1, Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir})
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.Image = Global.Falcon_Cad.My.Resources.Resources.Opcao16x16
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.Name = "Tsp_Un_Consumidor_Tsddb_Opcao"
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.Size = New System.Drawing.Size(29, 25)
        Me.Tsp_Un_Consumidor_Tsddb_Opcao.Text = "ToolStripDropDownButton1"
        '
        'Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar
        '
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar.Image = Global.Falcon_Cad.My.Resources.Resources.Excel16x16
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar.Name = "Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar"
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar.Size = New System.Drawing.Size(180, 22)
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar.Text = "Exportar"
        '
        'Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir
        '
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir.Image = Global.Falcon_Cad.My.Resources.Resources.Impressora16x16
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir.Name = "Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir"
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir.Size = New System.Drawing.Size(180, 22)
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir.Text = "Imprimir"
        '
        'Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar
        '
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar.Image = Global.Falcon_Cad.My.Resources.Resources._22
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar.Name = "Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar"
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar.Size = New System.Drawing.Size(180, 22)
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar.Text = "Carregar"
        '
        'Pnl_Dados
        '
        Me.Pnl_Dados.Controls.Add(Me.Dwg_Un_Consumidor)
        Me.Pnl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Dados.Location = New System.Drawing.Point(0, 28)
        Me.Pnl_Dados.Name = "Pnl_Dados"
        Me.Pnl_Dados.Padding = New System.Windows.Forms.Padding(4)
        Me.Pnl_Dados.Size = New System.Drawing.Size(946, 354)
        Me.Pnl_Dados.TabIndex = 1
        '
        'Dwg_Un_Consumidor
        '
        Me.Dwg_Un_Consumidor.AllowUserToAddRows = False
        Me.Dwg_Un_Consumidor.AllowUserToDeleteRows = False
        Me.Dwg_Un_Consumidor.AllowUserToOrderColumns = True
        Me.Dwg_Un_Consumidor.AllowUserToResizeRows = False
        Me.Dwg_Un_Consumidor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Un_Consumidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Un_Consumidor.EnableHeadersVisualStyles = False
        Me.Dwg_Un_Consumidor.Location = New System.Drawing.Point(4, 4)
        Me.Dwg_Un_Consumidor.MultiSelect = False
        Me.Dwg_Un_Consumidor.Name = "Dwg_Un_Consumidor"
        Me.Dwg_Un_Consumidor.ReadOnly = True
        Me.Dwg_Un_Consumidor.RowHeadersVisible = False
        Me.Dwg_Un_Consumidor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Un_Consumidor.ShowCellErrors = False
        Me.Dwg_Un_Consumidor.ShowCellToolTips = False
        Me.Dwg_Un_Consumidor.ShowEditingIcon = False
        Me.Dwg_Un_Consumidor.ShowRowErrors = False
        Me.Dwg_Un_Consumidor.Size = New System.Drawing.Size(938, 346)
        Me.Dwg_Un_Consumidor.TabIndex = 0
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
        'Tsp_Un_Consumidor_Tsddb_Opcao_Tss_Separator1
        '
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tss_Separator1.Name = "Tsp_Un_Consumidor_Tsddb_Opcao_Tss_Separator1"
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tss_Separator1.Size = New System.Drawing.Size(177, 6)
        '
        'Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir
        '
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir.Image = Global.Falcon_Cad.My.Resources.Resources.seta_left_right_16x16
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir.Name = "Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir"
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir.Size = New System.Drawing.Size(180, 22)
        Me.Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir.Text = "Transferir"
        '
        'Frm_Lista_Un_Consumidor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 431)
        Me.Controls.Add(Me.Pnl_Dados)
        Me.Controls.Add(Me.Pnl_Ajuda)
        Me.Controls.Add(Me.Tsp_Un_Consumidor)
        Me.Controls.Add(Me.Sts_Barra_Progresso)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(962, 470)
        Me.Name = "Frm_Lista_Un_Consumidor"
        Me.ShowInTaskbar = False
        Me.Text = "Lista Unidade Consumidor"
        Me.Tsp_Un_Consumidor.ResumeLayout(False)
        Me.Tsp_Un_Consumidor.PerformLayout()
        Me.Pnl_Dados.ResumeLayout(False)
        CType(Me.Dwg_Un_Consumidor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Barra_Progresso.ResumeLayout(False)
        Me.Sts_Barra_Progresso.PerformLayout()
        Me.Pnl_Ajuda.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tsp_Un_Consumidor As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Un_Consumidor_Tsl_Qtd_Total As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Total As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Qtd_Urbano As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Urbano As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Qtd_Rural As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Rural As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Pnl_Dados As System.Windows.Forms.Panel
    Friend WithEvents Sts_Barra_Progresso As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Progresso_Tssp_Barra As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Sts_Barra_Progresso_Tssl_Percentual As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Progresso_Tssl_Informacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Dwg_Un_Consumidor As System.Windows.Forms.DataGridView
    Friend WithEvents Pnl_Ajuda As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Ajuda As System.Windows.Forms.Label
    Friend WithEvents Tsp_Un_Consumidor_Tsddb_Opcao As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Un_Consumidor_Tsddb_Opcao_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir As System.Windows.Forms.ToolStripMenuItem
End Class
