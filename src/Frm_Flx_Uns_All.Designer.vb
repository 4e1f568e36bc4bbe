<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Flx_Uns_All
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Exportar = New System.Windows.Forms.ToolStripButton()
        Me.Gbx_Un_Seccionador = New System.Windows.Forms.GroupBox()
        Me.Txt_Ds_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Lbl_Ds_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_In_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Un_Consumidor = New System.Windows.Forms.TabPage()
        Me.Dwg_Un_Consumidor = New System.Windows.Forms.DataGridView()
        Me.Tsp_Un_Consumidor = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Un_Consumidor_Tsb_Carrega = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tsb_Imprime = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tsb_Exporta = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Consumidor_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Total = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Urbano = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Rural = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Rural = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao = New System.Windows.Forms.ToolStripTextBox()
        Me.Tcl_Dados_Tpg_Un_Transformador = New System.Windows.Forms.TabPage()
        Me.Dwg_Un_Transformador = New System.Windows.Forms.DataGridView()
        Me.Tsp_Un_Transformador = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Un_Transformador_Tsb_Carrega = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Transformador_Tsb_Imprime = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Transformador_Tsb_Exporta = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Transformador_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Transformador_Tsl_Qtd_Total = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Transformador_Tst_Qtd_Total = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Transformador_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Transformador_Tsl_Qtd_Urbano = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Transformador_Tsl_Qtd_Rural = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Transformador_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Transformador_Tsl_Qtd_Distribuidora = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Transformador_Tsl_Qtd_Outros = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros = New System.Windows.Forms.ToolStripTextBox()
        Me.Tcl_Dados_Tpg_Un_Seccionador = New System.Windows.Forms.TabPage()
        Me.Dwg_Un_Seccionador = New System.Windows.Forms.DataGridView()
        Me.Tsp_Un_Seccionador = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Un_Seccionador_Tsb_Carrega = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Seccionador_Tsb_Imprime = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Seccionador_Tsb_Exporta = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Un_Seccionador_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Total = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Seccionador_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Urbano = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Rural = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Seccionador_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Outros = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros = New System.Windows.Forms.ToolStripTextBox()
        Me.Sts_Status_Bars = New System.Windows.Forms.StatusStrip()
        Me.Sts_Status_Bars_Tssp_Progress_Bars = New System.Windows.Forms.ToolStripProgressBar()
        Me.Sts_Status_Bars_Tssl_Percentage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Status_Bars_Tssl_Information = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Un_Seccionador.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Un_Consumidor.SuspendLayout()
        CType(Me.Dwg_Un_Consumidor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tsp_Un_Consumidor.SuspendLayout()
        Me.Tcl_Dados_Tpg_Un_Transformador.SuspendLayout()
        CType(Me.Dwg_Un_Transformador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tsp_Un_Transformador.SuspendLayout()
        Me.Tcl_Dados_Tpg_Un_Seccionador.SuspendLayout()
        CType(Me.Dwg_Un_Seccionador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tsp_Un_Seccionador.SuspendLayout()
        Me.Sts_Status_Bars.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tsb_Exportar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(946, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = False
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
        'Tsp_Barra_Opcoes_Tsb_Exportar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.Image = My.Resources.Resources.Excel32x32
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.Name = "Tsp_Barra_Opcoes_Tsb_Exportar"
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.Size = New System.Drawing.Size(55, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.Text = "E&xportar"
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.ToolTipText = "Exportar (Alt + X)"
        Me.Tsp_Barra_Opcoes_Tsb_Exportar.Visible = False
        '
        'Gbx_Un_Seccionador
        '
        Me.Gbx_Un_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Un_Seccionador.Controls.Add(Me.Txt_Ds_Un_Seccionador)
        Me.Gbx_Un_Seccionador.Controls.Add(Me.Lbl_Id_Un_Seccionador)
        Me.Gbx_Un_Seccionador.Controls.Add(Me.Lbl_Ds_Un_Seccionador)
        Me.Gbx_Un_Seccionador.Controls.Add(Me.Txt_Id_Un_Seccionador)
        Me.Gbx_Un_Seccionador.Controls.Add(Me.Txt_In_Un_Seccionador)
        Me.Gbx_Un_Seccionador.Controls.Add(Me.Lbl_In_Un_Seccionador)
        Me.Gbx_Un_Seccionador.Location = New System.Drawing.Point(12, 57)
        Me.Gbx_Un_Seccionador.Name = "Gbx_Un_Seccionador"
        Me.Gbx_Un_Seccionador.Size = New System.Drawing.Size(922, 76)
        Me.Gbx_Un_Seccionador.TabIndex = 1
        Me.Gbx_Un_Seccionador.TabStop = False
        Me.Gbx_Un_Seccionador.Text = "Instalação Seccionadora"
        '
        'Txt_Ds_Un_Seccionador
        '
        Me.Txt_Ds_Un_Seccionador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Seccionador.Location = New System.Drawing.Point(73, 47)
        Me.Txt_Ds_Un_Seccionador.MaxLength = 255
        Me.Txt_Ds_Un_Seccionador.Name = "Txt_Ds_Un_Seccionador"
        Me.Txt_Ds_Un_Seccionador.ReadOnly = True
        Me.Txt_Ds_Un_Seccionador.Size = New System.Drawing.Size(843, 23)
        Me.Txt_Ds_Un_Seccionador.TabIndex = 5
        Me.Txt_Ds_Un_Seccionador.TabStop = False
        '
        'Lbl_Id_Un_Seccionador
        '
        Me.Lbl_Id_Un_Seccionador.AutoSize = True
        Me.Lbl_Id_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Seccionador.Location = New System.Drawing.Point(6, 26)
        Me.Lbl_Id_Un_Seccionador.Name = "Lbl_Id_Un_Seccionador"
        Me.Lbl_Id_Un_Seccionador.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Seccionador.TabIndex = 0
        Me.Lbl_Id_Un_Seccionador.Text = "Código:"
        Me.Lbl_Id_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ds_Un_Seccionador
        '
        Me.Lbl_Ds_Un_Seccionador.AutoSize = True
        Me.Lbl_Ds_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Seccionador.Location = New System.Drawing.Point(6, 51)
        Me.Lbl_Ds_Un_Seccionador.Name = "Lbl_Ds_Un_Seccionador"
        Me.Lbl_Ds_Un_Seccionador.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Seccionador.TabIndex = 4
        Me.Lbl_Ds_Un_Seccionador.Text = "Descrição:"
        Me.Lbl_Ds_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Seccionador
        '
        Me.Txt_Id_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Seccionador.Location = New System.Drawing.Point(73, 22)
        Me.Txt_Id_Un_Seccionador.MaxLength = 20
        Me.Txt_Id_Un_Seccionador.Name = "Txt_Id_Un_Seccionador"
        Me.Txt_Id_Un_Seccionador.ReadOnly = True
        Me.Txt_Id_Un_Seccionador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Seccionador.TabIndex = 1
        Me.Txt_Id_Un_Seccionador.TabStop = False
        Me.Txt_Id_Un_Seccionador.Text = "0"
        Me.Txt_Id_Un_Seccionador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_In_Un_Seccionador
        '
        Me.Txt_In_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Seccionador.Location = New System.Drawing.Point(282, 22)
        Me.Txt_In_Un_Seccionador.MaxLength = 10
        Me.Txt_In_Un_Seccionador.Name = "Txt_In_Un_Seccionador"
        Me.Txt_In_Un_Seccionador.ReadOnly = True
        Me.Txt_In_Un_Seccionador.Size = New System.Drawing.Size(77, 23)
        Me.Txt_In_Un_Seccionador.TabIndex = 3
        Me.Txt_In_Un_Seccionador.TabStop = False
        '
        'Lbl_In_Un_Seccionador
        '
        Me.Lbl_In_Un_Seccionador.AutoSize = True
        Me.Lbl_In_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_In_Un_Seccionador.Location = New System.Drawing.Point(210, 26)
        Me.Lbl_In_Un_Seccionador.Name = "Lbl_In_Un_Seccionador"
        Me.Lbl_In_Un_Seccionador.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_In_Un_Seccionador.TabIndex = 2
        Me.Lbl_In_Un_Seccionador.Text = "Instalação:"
        Me.Lbl_In_Un_Seccionador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Un_Consumidor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Un_Transformador)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Un_Seccionador)
        Me.Tcl_Dados.Location = New System.Drawing.Point(12, 139)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(922, 394)
        Me.Tcl_Dados.TabIndex = 3
        '
        'Tcl_Dados_Tpg_Un_Consumidor
        '
        Me.Tcl_Dados_Tpg_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Un_Consumidor.Controls.Add(Me.Dwg_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Controls.Add(Me.Tsp_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Name = "Tcl_Dados_Tpg_Un_Consumidor"
        Me.Tcl_Dados_Tpg_Un_Consumidor.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Size = New System.Drawing.Size(914, 366)
        Me.Tcl_Dados_Tpg_Un_Consumidor.TabIndex = 0
        Me.Tcl_Dados_Tpg_Un_Consumidor.Text = "Consumidor"
        '
        'Dwg_Un_Consumidor
        '
        Me.Dwg_Un_Consumidor.AllowUserToAddRows = False
        Me.Dwg_Un_Consumidor.AllowUserToDeleteRows = False
        Me.Dwg_Un_Consumidor.AllowUserToOrderColumns = True
        Me.Dwg_Un_Consumidor.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Un_Consumidor.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Un_Consumidor.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Consumidor.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Un_Consumidor.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Un_Consumidor.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Un_Consumidor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Un_Consumidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Un_Consumidor.EnableHeadersVisualStyles = False
        Me.Dwg_Un_Consumidor.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Consumidor.Location = New System.Drawing.Point(3, 31)
        Me.Dwg_Un_Consumidor.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Un_Consumidor.Name = "Dwg_Un_Consumidor"
        Me.Dwg_Un_Consumidor.ReadOnly = True
        Me.Dwg_Un_Consumidor.RowHeadersVisible = False
        Me.Dwg_Un_Consumidor.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Un_Consumidor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Un_Consumidor.ShowCellToolTips = False
        Me.Dwg_Un_Consumidor.Size = New System.Drawing.Size(908, 332)
        Me.Dwg_Un_Consumidor.TabIndex = 1
        '
        'Tsp_Un_Consumidor
        '
        Me.Tsp_Un_Consumidor.AutoSize = False
        Me.Tsp_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Un_Consumidor.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Un_Consumidor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Un_Consumidor_Tsb_Carrega, Me.Tsp_Un_Consumidor_Tsb_Imprime, Me.Tsp_Un_Consumidor_Tsb_Exporta, Me.Tsp_Un_Consumidor_Tss_Separator1, Me.Tsp_Un_Consumidor_Tsl_Qtd_Total, Me.Tsp_Un_Consumidor_Tst_Qtd_Total, Me.Tsp_Un_Consumidor_Tss_Separator2, Me.Tsp_Un_Consumidor_Tsl_Qtd_Urbano, Me.Tsp_Un_Consumidor_Tst_Qtd_Urbano, Me.Tsp_Un_Consumidor_Tsl_Qtd_Rural, Me.Tsp_Un_Consumidor_Tst_Qtd_Rural, Me.Tsp_Un_Consumidor_Tss_Separator3, Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao, Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao, Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao, Me.Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao})
        Me.Tsp_Un_Consumidor.Location = New System.Drawing.Point(3, 3)
        Me.Tsp_Un_Consumidor.Name = "Tsp_Un_Consumidor"
        Me.Tsp_Un_Consumidor.Size = New System.Drawing.Size(908, 28)
        Me.Tsp_Un_Consumidor.TabIndex = 0
        Me.Tsp_Un_Consumidor.Text = "Barra de Opções Unidade Consumidora"
        '
        'Tsp_Un_Consumidor_Tsb_Carrega
        '
        Me.Tsp_Un_Consumidor_Tsb_Carrega.Image = My.Resources.Resources._22
        Me.Tsp_Un_Consumidor_Tsb_Carrega.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Carrega.Name = "Tsp_Un_Consumidor_Tsb_Carrega"
        Me.Tsp_Un_Consumidor_Tsb_Carrega.Size = New System.Drawing.Size(55, 25)
        Me.Tsp_Un_Consumidor_Tsb_Carrega.Text = "Carg."
        '
        'Tsp_Un_Consumidor_Tsb_Imprime
        '
        Me.Tsp_Un_Consumidor_Tsb_Imprime.Image = My.Resources.Resources.Impressora16x16
        Me.Tsp_Un_Consumidor_Tsb_Imprime.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Imprime.Name = "Tsp_Un_Consumidor_Tsb_Imprime"
        Me.Tsp_Un_Consumidor_Tsb_Imprime.Size = New System.Drawing.Size(51, 25)
        Me.Tsp_Un_Consumidor_Tsb_Imprime.Text = "Imp."
        '
        'Tsp_Un_Consumidor_Tsb_Exporta
        '
        Me.Tsp_Un_Consumidor_Tsb_Exporta.Image = My.Resources.Resources.Excel16x16
        Me.Tsp_Un_Consumidor_Tsb_Exporta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Consumidor_Tsb_Exporta.Name = "Tsp_Un_Consumidor_Tsb_Exporta"
        Me.Tsp_Un_Consumidor_Tsb_Exporta.Size = New System.Drawing.Size(49, 25)
        Me.Tsp_Un_Consumidor_Tsb_Exporta.Text = "Exp."
        '
        'Tsp_Un_Consumidor_Tss_Separator1
        '
        Me.Tsp_Un_Consumidor_Tss_Separator1.Name = "Tsp_Un_Consumidor_Tss_Separator1"
        Me.Tsp_Un_Consumidor_Tss_Separator1.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Consumidor_Tsl_Qtd_Total
        '
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total.Name = "Tsp_Un_Consumidor_Tsl_Qtd_Total"
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total.Size = New System.Drawing.Size(35, 25)
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Total.Text = "Total:"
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
        'Tsp_Un_Consumidor_Tss_Separator2
        '
        Me.Tsp_Un_Consumidor_Tss_Separator2.Name = "Tsp_Un_Consumidor_Tss_Separator2"
        Me.Tsp_Un_Consumidor_Tss_Separator2.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Consumidor_Tsl_Qtd_Urbano
        '
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Urbano.Name = "Tsp_Un_Consumidor_Tsl_Qtd_Urbano"
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Urbano.Size = New System.Drawing.Size(54, 25)
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Urbano.Text = "Urbanos:"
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
        'Tsp_Un_Consumidor_Tsl_Qtd_Rural
        '
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Rural.Name = "Tsp_Un_Consumidor_Tsl_Qtd_Rural"
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Rural.Size = New System.Drawing.Size(42, 25)
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Rural.Text = "Rurais:"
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
        'Tsp_Un_Consumidor_Tss_Separator3
        '
        Me.Tsp_Un_Consumidor_Tss_Separator3.Name = "Tsp_Un_Consumidor_Tss_Separator3"
        Me.Tsp_Un_Consumidor_Tss_Separator3.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao
        '
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao.Name = "Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao"
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao.Size = New System.Drawing.Size(33, 25)
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao.Text = "M.T.:"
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
        'Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao
        '
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao.Name = "Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao"
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao.Size = New System.Drawing.Size(29, 25)
        Me.Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao.Text = "B.T.:"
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
        'Tcl_Dados_Tpg_Un_Transformador
        '
        Me.Tcl_Dados_Tpg_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Un_Transformador.Controls.Add(Me.Dwg_Un_Transformador)
        Me.Tcl_Dados_Tpg_Un_Transformador.Controls.Add(Me.Tsp_Un_Transformador)
        Me.Tcl_Dados_Tpg_Un_Transformador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Un_Transformador.Name = "Tcl_Dados_Tpg_Un_Transformador"
        Me.Tcl_Dados_Tpg_Un_Transformador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Un_Transformador.Size = New System.Drawing.Size(914, 366)
        Me.Tcl_Dados_Tpg_Un_Transformador.TabIndex = 1
        Me.Tcl_Dados_Tpg_Un_Transformador.Text = "Un.Transformador"
        '
        'Dwg_Un_Transformador
        '
        Me.Dwg_Un_Transformador.AllowUserToAddRows = False
        Me.Dwg_Un_Transformador.AllowUserToDeleteRows = False
        Me.Dwg_Un_Transformador.AllowUserToOrderColumns = True
        Me.Dwg_Un_Transformador.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Un_Transformador.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Un_Transformador.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Transformador.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Un_Transformador.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Un_Transformador.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Un_Transformador.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Un_Transformador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Un_Transformador.EnableHeadersVisualStyles = False
        Me.Dwg_Un_Transformador.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Transformador.Location = New System.Drawing.Point(3, 31)
        Me.Dwg_Un_Transformador.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Un_Transformador.Name = "Dwg_Un_Transformador"
        Me.Dwg_Un_Transformador.ReadOnly = True
        Me.Dwg_Un_Transformador.RowHeadersVisible = False
        Me.Dwg_Un_Transformador.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Un_Transformador.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Un_Transformador.ShowCellToolTips = False
        Me.Dwg_Un_Transformador.Size = New System.Drawing.Size(908, 332)
        Me.Dwg_Un_Transformador.TabIndex = 1
        '
        'Tsp_Un_Transformador
        '
        Me.Tsp_Un_Transformador.AutoSize = False
        Me.Tsp_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Un_Transformador.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Un_Transformador.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Un_Transformador_Tsb_Carrega, Me.Tsp_Un_Transformador_Tsb_Imprime, Me.Tsp_Un_Transformador_Tsb_Exporta, Me.Tsp_Un_Transformador_Tss_Separator1, Me.Tsp_Un_Transformador_Tsl_Qtd_Total, Me.Tsp_Un_Transformador_Tst_Qtd_Total, Me.Tsp_Un_Transformador_Tss_Separator2, Me.Tsp_Un_Transformador_Tsl_Qtd_Urbano, Me.Tsp_Un_Transformador_Tst_Qtd_Urbano, Me.Tsp_Un_Transformador_Tsl_Qtd_Rural, Me.Tsp_Un_Transformador_Tst_Qtd_Rural, Me.Tsp_Un_Transformador_Tss_Separator3, Me.Tsp_Un_Transformador_Tsl_Qtd_Distribuidora, Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora, Me.Tsp_Un_Transformador_Tsl_Qtd_Outros, Me.Tsp_Un_Transformador_Tst_Qtd_Outros})
        Me.Tsp_Un_Transformador.Location = New System.Drawing.Point(3, 3)
        Me.Tsp_Un_Transformador.Name = "Tsp_Un_Transformador"
        Me.Tsp_Un_Transformador.Size = New System.Drawing.Size(908, 28)
        Me.Tsp_Un_Transformador.TabIndex = 0
        Me.Tsp_Un_Transformador.Text = "Barra de Opções Unidade Transformador"
        '
        'Tsp_Un_Transformador_Tsb_Carrega
        '
        Me.Tsp_Un_Transformador_Tsb_Carrega.Image = My.Resources.Resources._22
        Me.Tsp_Un_Transformador_Tsb_Carrega.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Transformador_Tsb_Carrega.Name = "Tsp_Un_Transformador_Tsb_Carrega"
        Me.Tsp_Un_Transformador_Tsb_Carrega.Size = New System.Drawing.Size(55, 25)
        Me.Tsp_Un_Transformador_Tsb_Carrega.Text = "Carg."
        '
        'Tsp_Un_Transformador_Tsb_Imprime
        '
        Me.Tsp_Un_Transformador_Tsb_Imprime.Image = My.Resources.Resources.Impressora16x16
        Me.Tsp_Un_Transformador_Tsb_Imprime.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Transformador_Tsb_Imprime.Name = "Tsp_Un_Transformador_Tsb_Imprime"
        Me.Tsp_Un_Transformador_Tsb_Imprime.Size = New System.Drawing.Size(51, 25)
        Me.Tsp_Un_Transformador_Tsb_Imprime.Text = "Imp."
        '
        'Tsp_Un_Transformador_Tsb_Exporta
        '
        Me.Tsp_Un_Transformador_Tsb_Exporta.Image = My.Resources.Resources.Excel16x16
        Me.Tsp_Un_Transformador_Tsb_Exporta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Transformador_Tsb_Exporta.Name = "Tsp_Un_Transformador_Tsb_Exporta"
        Me.Tsp_Un_Transformador_Tsb_Exporta.Size = New System.Drawing.Size(49, 25)
        Me.Tsp_Un_Transformador_Tsb_Exporta.Text = "Exp."
        '
        'Tsp_Un_Transformador_Tss_Separator1
        '
        Me.Tsp_Un_Transformador_Tss_Separator1.Name = "Tsp_Un_Transformador_Tss_Separator1"
        Me.Tsp_Un_Transformador_Tss_Separator1.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Transformador_Tsl_Qtd_Total
        '
        Me.Tsp_Un_Transformador_Tsl_Qtd_Total.Name = "Tsp_Un_Transformador_Tsl_Qtd_Total"
        Me.Tsp_Un_Transformador_Tsl_Qtd_Total.Size = New System.Drawing.Size(35, 25)
        Me.Tsp_Un_Transformador_Tsl_Qtd_Total.Text = "Total:"
        '
        'Tsp_Un_Transformador_Tst_Qtd_Total
        '
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.Enabled = False
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.Name = "Tsp_Un_Transformador_Tst_Qtd_Total"
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.ReadOnly = True
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Transformador_Tst_Qtd_Total.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Transformador_Tss_Separator2
        '
        Me.Tsp_Un_Transformador_Tss_Separator2.Name = "Tsp_Un_Transformador_Tss_Separator2"
        Me.Tsp_Un_Transformador_Tss_Separator2.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Transformador_Tsl_Qtd_Urbano
        '
        Me.Tsp_Un_Transformador_Tsl_Qtd_Urbano.Name = "Tsp_Un_Transformador_Tsl_Qtd_Urbano"
        Me.Tsp_Un_Transformador_Tsl_Qtd_Urbano.Size = New System.Drawing.Size(54, 25)
        Me.Tsp_Un_Transformador_Tsl_Qtd_Urbano.Text = "Urbanos:"
        '
        'Tsp_Un_Transformador_Tst_Qtd_Urbano
        '
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.Enabled = False
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.Name = "Tsp_Un_Transformador_Tst_Qtd_Urbano"
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.ReadOnly = True
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Transformador_Tst_Qtd_Urbano.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Transformador_Tsl_Qtd_Rural
        '
        Me.Tsp_Un_Transformador_Tsl_Qtd_Rural.Name = "Tsp_Un_Transformador_Tsl_Qtd_Rural"
        Me.Tsp_Un_Transformador_Tsl_Qtd_Rural.Size = New System.Drawing.Size(42, 25)
        Me.Tsp_Un_Transformador_Tsl_Qtd_Rural.Text = "Rurais:"
        '
        'Tsp_Un_Transformador_Tst_Qtd_Rural
        '
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.Enabled = False
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.Name = "Tsp_Un_Transformador_Tst_Qtd_Rural"
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.ReadOnly = True
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Transformador_Tst_Qtd_Rural.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Transformador_Tss_Separator3
        '
        Me.Tsp_Un_Transformador_Tss_Separator3.Name = "Tsp_Un_Transformador_Tss_Separator3"
        Me.Tsp_Un_Transformador_Tss_Separator3.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Transformador_Tsl_Qtd_Distribuidora
        '
        Me.Tsp_Un_Transformador_Tsl_Qtd_Distribuidora.Name = "Tsp_Un_Transformador_Tsl_Qtd_Distribuidora"
        Me.Tsp_Un_Transformador_Tsl_Qtd_Distribuidora.Size = New System.Drawing.Size(33, 25)
        Me.Tsp_Un_Transformador_Tsl_Qtd_Distribuidora.Text = "Dist.:"
        '
        'Tsp_Un_Transformador_Tst_Qtd_Distribuidora
        '
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.Enabled = False
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.Name = "Tsp_Un_Transformador_Tst_Qtd_Distribuidora"
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.ReadOnly = True
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Transformador_Tst_Qtd_Distribuidora.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Transformador_Tsl_Qtd_Outros
        '
        Me.Tsp_Un_Transformador_Tsl_Qtd_Outros.Name = "Tsp_Un_Transformador_Tsl_Qtd_Outros"
        Me.Tsp_Un_Transformador_Tsl_Qtd_Outros.Size = New System.Drawing.Size(33, 25)
        Me.Tsp_Un_Transformador_Tsl_Qtd_Outros.Text = "Out.:"
        '
        'Tsp_Un_Transformador_Tst_Qtd_Outros
        '
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.Enabled = False
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.Name = "Tsp_Un_Transformador_Tst_Qtd_Outros"
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.ReadOnly = True
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Transformador_Tst_Qtd_Outros.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tcl_Dados_Tpg_Un_Seccionador
        '
        Me.Tcl_Dados_Tpg_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Un_Seccionador.Controls.Add(Me.Dwg_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Un_Seccionador.Controls.Add(Me.Tsp_Un_Seccionador)
        Me.Tcl_Dados_Tpg_Un_Seccionador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Un_Seccionador.Name = "Tcl_Dados_Tpg_Un_Seccionador"
        Me.Tcl_Dados_Tpg_Un_Seccionador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Un_Seccionador.Size = New System.Drawing.Size(914, 366)
        Me.Tcl_Dados_Tpg_Un_Seccionador.TabIndex = 2
        Me.Tcl_Dados_Tpg_Un_Seccionador.Text = "Un.Seccionador"
        '
        'Dwg_Un_Seccionador
        '
        Me.Dwg_Un_Seccionador.AllowUserToAddRows = False
        Me.Dwg_Un_Seccionador.AllowUserToDeleteRows = False
        Me.Dwg_Un_Seccionador.AllowUserToOrderColumns = True
        Me.Dwg_Un_Seccionador.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Un_Seccionador.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dwg_Un_Seccionador.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Seccionador.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Un_Seccionador.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Un_Seccionador.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Dwg_Un_Seccionador.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Un_Seccionador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Un_Seccionador.EnableHeadersVisualStyles = False
        Me.Dwg_Un_Seccionador.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Seccionador.Location = New System.Drawing.Point(3, 31)
        Me.Dwg_Un_Seccionador.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Un_Seccionador.Name = "Dwg_Un_Seccionador"
        Me.Dwg_Un_Seccionador.ReadOnly = True
        Me.Dwg_Un_Seccionador.RowHeadersVisible = False
        Me.Dwg_Un_Seccionador.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Un_Seccionador.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Un_Seccionador.ShowCellToolTips = False
        Me.Dwg_Un_Seccionador.Size = New System.Drawing.Size(908, 332)
        Me.Dwg_Un_Seccionador.TabIndex = 2
        '
        'Tsp_Un_Seccionador
        '
        Me.Tsp_Un_Seccionador.AutoSize = False
        Me.Tsp_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Un_Seccionador.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Un_Seccionador.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Un_Seccionador_Tsb_Carrega, Me.Tsp_Un_Seccionador_Tsb_Imprime, Me.Tsp_Un_Seccionador_Tsb_Exporta, Me.Tsp_Un_Seccionador_Tss_Separator1, Me.Tsp_Un_Seccionador_Tsl_Qtd_Total, Me.Tsp_Un_Seccionador_Tst_Qtd_Total, Me.Tsp_Un_Seccionador_Tss_Separator2, Me.Tsp_Un_Seccionador_Tsl_Qtd_Urbano, Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano, Me.Tsp_Un_Seccionador_Tsl_Qtd_Rural, Me.Tsp_Un_Seccionador_Tst_Qtd_Rural, Me.Tsp_Un_Seccionador_Tss_Separator3, Me.Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora, Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora, Me.Tsp_Un_Seccionador_Tsl_Qtd_Outros, Me.Tsp_Un_Seccionador_Tst_Qtd_Outros})
        Me.Tsp_Un_Seccionador.Location = New System.Drawing.Point(3, 3)
        Me.Tsp_Un_Seccionador.Name = "Tsp_Un_Seccionador"
        Me.Tsp_Un_Seccionador.Size = New System.Drawing.Size(908, 28)
        Me.Tsp_Un_Seccionador.TabIndex = 1
        Me.Tsp_Un_Seccionador.Text = "Barra de Opções Unidade Transformador"
        '
        'Tsp_Un_Seccionador_Tsb_Carrega
        '
        Me.Tsp_Un_Seccionador_Tsb_Carrega.Image = My.Resources.Resources._22
        Me.Tsp_Un_Seccionador_Tsb_Carrega.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Seccionador_Tsb_Carrega.Name = "Tsp_Un_Seccionador_Tsb_Carrega"
        Me.Tsp_Un_Seccionador_Tsb_Carrega.Size = New System.Drawing.Size(55, 25)
        Me.Tsp_Un_Seccionador_Tsb_Carrega.Text = "Carg."
        '
        'Tsp_Un_Seccionador_Tsb_Imprime
        '
        Me.Tsp_Un_Seccionador_Tsb_Imprime.Image = My.Resources.Resources.Impressora16x16
        Me.Tsp_Un_Seccionador_Tsb_Imprime.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Seccionador_Tsb_Imprime.Name = "Tsp_Un_Seccionador_Tsb_Imprime"
        Me.Tsp_Un_Seccionador_Tsb_Imprime.Size = New System.Drawing.Size(51, 25)
        Me.Tsp_Un_Seccionador_Tsb_Imprime.Text = "Imp."
        '
        'Tsp_Un_Seccionador_Tsb_Exporta
        '
        Me.Tsp_Un_Seccionador_Tsb_Exporta.Image = My.Resources.Resources.Excel16x16
        Me.Tsp_Un_Seccionador_Tsb_Exporta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Un_Seccionador_Tsb_Exporta.Name = "Tsp_Un_Seccionador_Tsb_Exporta"
        Me.Tsp_Un_Seccionador_Tsb_Exporta.Size = New System.Drawing.Size(49, 25)
        Me.Tsp_Un_Seccionador_Tsb_Exporta.Text = "Exp."
        '
        'Tsp_Un_Seccionador_Tss_Separator1
        '
        Me.Tsp_Un_Seccionador_Tss_Separator1.Name = "Tsp_Un_Seccionador_Tss_Separator1"
        Me.Tsp_Un_Seccionador_Tss_Separator1.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Seccionador_Tsl_Qtd_Total
        '
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Total.Name = "Tsp_Un_Seccionador_Tsl_Qtd_Total"
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Total.Size = New System.Drawing.Size(35, 25)
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Total.Text = "Total:"
        '
        'Tsp_Un_Seccionador_Tst_Qtd_Total
        '
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.Enabled = False
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.Name = "Tsp_Un_Seccionador_Tst_Qtd_Total"
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.ReadOnly = True
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Seccionador_Tst_Qtd_Total.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Seccionador_Tss_Separator2
        '
        Me.Tsp_Un_Seccionador_Tss_Separator2.Name = "Tsp_Un_Seccionador_Tss_Separator2"
        Me.Tsp_Un_Seccionador_Tss_Separator2.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Seccionador_Tsl_Qtd_Urbano
        '
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Urbano.Name = "Tsp_Un_Seccionador_Tsl_Qtd_Urbano"
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Urbano.Size = New System.Drawing.Size(54, 25)
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Urbano.Text = "Urbanos:"
        '
        'Tsp_Un_Seccionador_Tst_Qtd_Urbano
        '
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.Enabled = False
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.Name = "Tsp_Un_Seccionador_Tst_Qtd_Urbano"
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.ReadOnly = True
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Seccionador_Tst_Qtd_Urbano.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Seccionador_Tsl_Qtd_Rural
        '
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Rural.Name = "Tsp_Un_Seccionador_Tsl_Qtd_Rural"
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Rural.Size = New System.Drawing.Size(42, 25)
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Rural.Text = "Rurais:"
        '
        'Tsp_Un_Seccionador_Tst_Qtd_Rural
        '
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.Enabled = False
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.Name = "Tsp_Un_Seccionador_Tst_Qtd_Rural"
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.ReadOnly = True
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Seccionador_Tst_Qtd_Rural.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Seccionador_Tss_Separator3
        '
        Me.Tsp_Un_Seccionador_Tss_Separator3.Name = "Tsp_Un_Seccionador_Tss_Separator3"
        Me.Tsp_Un_Seccionador_Tss_Separator3.Size = New System.Drawing.Size(6, 28)
        '
        'Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora
        '
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora.Name = "Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora"
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora.Size = New System.Drawing.Size(33, 25)
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora.Text = "Dist.:"
        '
        'Tsp_Un_Seccionador_Tst_Qtd_Distribuidora
        '
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.Enabled = False
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.Name = "Tsp_Un_Seccionador_Tst_Qtd_Distribuidora"
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.ReadOnly = True
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Seccionador_Tst_Qtd_Distribuidora.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tsp_Un_Seccionador_Tsl_Qtd_Outros
        '
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Outros.Name = "Tsp_Un_Seccionador_Tsl_Qtd_Outros"
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Outros.Size = New System.Drawing.Size(33, 25)
        Me.Tsp_Un_Seccionador_Tsl_Qtd_Outros.Text = "Out.:"
        '
        'Tsp_Un_Seccionador_Tst_Qtd_Outros
        '
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.BackColor = System.Drawing.SystemColors.Window
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.Enabled = False
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.Name = "Tsp_Un_Seccionador_Tst_Qtd_Outros"
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.ReadOnly = True
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.Size = New System.Drawing.Size(100, 28)
        Me.Tsp_Un_Seccionador_Tst_Qtd_Outros.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sts_Status_Bars
        '
        Me.Sts_Status_Bars.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Status_Bars_Tssp_Progress_Bars, Me.Sts_Status_Bars_Tssl_Percentage, Me.Sts_Status_Bars_Tssl_Information})
        Me.Sts_Status_Bars.Location = New System.Drawing.Point(0, 536)
        Me.Sts_Status_Bars.Name = "Sts_Status_Bars"
        Me.Sts_Status_Bars.Size = New System.Drawing.Size(946, 25)
        Me.Sts_Status_Bars.TabIndex = 4
        Me.Sts_Status_Bars.Text = "StatusStrip1"
        '
        'Sts_Status_Bars_Tssp_Progress_Bars
        '
        Me.Sts_Status_Bars_Tssp_Progress_Bars.Name = "Sts_Status_Bars_Tssp_Progress_Bars"
        Me.Sts_Status_Bars_Tssp_Progress_Bars.Size = New System.Drawing.Size(450, 19)
        '
        'Sts_Status_Bars_Tssl_Percentage
        '
        Me.Sts_Status_Bars_Tssl_Percentage.AutoSize = False
        Me.Sts_Status_Bars_Tssl_Percentage.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Sts_Status_Bars_Tssl_Percentage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Sts_Status_Bars_Tssl_Percentage.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Status_Bars_Tssl_Percentage.Margin = New System.Windows.Forms.Padding(2, 3, 0, 2)
        Me.Sts_Status_Bars_Tssl_Percentage.Name = "Sts_Status_Bars_Tssl_Percentage"
        Me.Sts_Status_Bars_Tssl_Percentage.Size = New System.Drawing.Size(50, 20)
        Me.Sts_Status_Bars_Tssl_Percentage.Text = "100%"
        '
        'Sts_Status_Bars_Tssl_Information
        '
        Me.Sts_Status_Bars_Tssl_Information.AutoSize = False
        Me.Sts_Status_Bars_Tssl_Information.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Sts_Status_Bars_Tssl_Information.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Sts_Status_Bars_Tssl_Information.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Sts_Status_Bars_Tssl_Information.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.Sts_Status_Bars_Tssl_Information.Name = "Sts_Status_Bars_Tssl_Information"
        Me.Sts_Status_Bars_Tssl_Information.Size = New System.Drawing.Size(417, 20)
        Me.Sts_Status_Bars_Tssl_Information.Spring = True
        Me.Sts_Status_Bars_Tssl_Information.Text = "Processando"
        Me.Sts_Status_Bars_Tssl_Information.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_Flx_Uns_All
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 561)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Un_Seccionador)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Sts_Status_Bars)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(962, 600)
        Me.Name = "Frm_Flx_Uns_All"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dependentes"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Gbx_Un_Seccionador.ResumeLayout(False)
        Me.Gbx_Un_Seccionador.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Un_Consumidor.ResumeLayout(False)
        CType(Me.Dwg_Un_Consumidor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tsp_Un_Consumidor.ResumeLayout(False)
        Me.Tsp_Un_Consumidor.PerformLayout()
        Me.Tcl_Dados_Tpg_Un_Transformador.ResumeLayout(False)
        CType(Me.Dwg_Un_Transformador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tsp_Un_Transformador.ResumeLayout(False)
        Me.Tsp_Un_Transformador.PerformLayout()
        Me.Tcl_Dados_Tpg_Un_Seccionador.ResumeLayout(False)
        CType(Me.Dwg_Un_Seccionador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tsp_Un_Seccionador.ResumeLayout(False)
        Me.Tsp_Un_Seccionador.PerformLayout()
        Me.Sts_Status_Bars.ResumeLayout(False)
        Me.Sts_Status_Bars.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Gbx_Un_Seccionador As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Ds_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ds_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_In_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_In_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Un_Consumidor As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_Un_Transformador As System.Windows.Forms.TabPage
    Friend WithEvents Dwg_Un_Consumidor As System.Windows.Forms.DataGridView
    Friend WithEvents Sts_Status_Bars As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Status_Bars_Tssp_Progress_Bars As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Sts_Status_Bars_Tssl_Percentage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Status_Bars_Tssl_Information As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Exportar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Un_Consumidor_Tsl_Qtd_Total As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Total As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Urbano As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Rural As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Grupo_Media_Tensao As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tst_Qtd_Grupo_Baixa_Tensao As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Consumidor_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Consumidor_Tsl_Qtd_Urbano As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Consumidor_Tsl_Qtd_Rural As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Media_Tensao As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Consumidor_Tsl_Qtd_Grupo_Baixa_Tensao As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Exporta As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Imprime As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Carrega As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Transformador As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Un_Transformador_Tsl_Qtd_Total As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Transformador_Tst_Qtd_Total As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Transformador_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Transformador_Tsl_Qtd_Urbano As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Transformador_Tst_Qtd_Urbano As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Transformador_Tsl_Qtd_Rural As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Transformador_Tst_Qtd_Rural As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Transformador_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Transformador_Tsl_Qtd_Distribuidora As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Transformador_Tst_Qtd_Distribuidora As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Transformador_Tsl_Qtd_Outros As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Transformador_Tst_Qtd_Outros As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Transformador_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Transformador_Tsb_Exporta As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Transformador_Tsb_Imprime As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Transformador_Tsb_Carrega As System.Windows.Forms.ToolStripButton
    Friend WithEvents Dwg_Un_Transformador As System.Windows.Forms.DataGridView
    Friend WithEvents Tcl_Dados_Tpg_Un_Seccionador As System.Windows.Forms.TabPage
    Friend WithEvents Tsp_Un_Seccionador As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Un_Seccionador_Tsl_Qtd_Total As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Seccionador_Tst_Qtd_Total As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Seccionador_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Seccionador_Tsl_Qtd_Urbano As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Seccionador_Tst_Qtd_Urbano As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Seccionador_Tsl_Qtd_Rural As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Seccionador_Tst_Qtd_Rural As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Seccionador_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Un_Seccionador_Tsl_Qtd_Distribuidora As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Seccionador_Tst_Qtd_Distribuidora As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Seccionador_Tsl_Qtd_Outros As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Un_Seccionador_Tst_Qtd_Outros As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Un_Seccionador_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Dwg_Un_Seccionador As System.Windows.Forms.DataGridView
    Friend WithEvents Tsp_Un_Seccionador_Tsb_Carrega As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Seccionador_Tsb_Imprime As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Seccionador_Tsb_Exporta As System.Windows.Forms.ToolStripButton
End Class
