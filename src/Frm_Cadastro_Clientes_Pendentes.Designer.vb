Partial Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor = New System.Windows.Forms.ToolStripButton()
        Me.Txt_Nome = New System.Windows.Forms.TextBox()
        Me.Rbt_Fiter_Description = New System.Windows.Forms.RadioButton()
        Me.Dtp_Dt_Termino = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Inicio = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Conta = New System.Windows.Forms.TextBox()
        Me.Txt_Zona = New System.Windows.Forms.TextBox()
        Me.Txt_Livro = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Rbt_Filter_Zona_Livro_Conta = New System.Windows.Forms.RadioButton()
        Me.Rbt_Fiter_Date_Conection = New System.Windows.Forms.RadioButton()
        Me.Chk_Filter_All = New System.Windows.Forms.CheckBox()
        Me.Pnl_Clientes_Pendentes = New System.Windows.Forms.Panel()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Desativacao = New System.Windows.Forms.TabPage()
        Me.Dwg_Clientes_Pendentes_Desativacao = New System.Windows.Forms.DataGridView()
        Me.Sts_Clientes_Pendentes_Desativacao = New System.Windows.Forms.StatusStrip()
        Me.Tsddb_Desativacao = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tcl_Dados_Tpg_Medidores = New System.Windows.Forms.TabPage()
        Me.Dwg_Clientes_Medidores_Pendentes = New System.Windows.Forms.DataGridView()
        Me.Sts_Clientes_Medidores_Pendentes = New System.Windows.Forms.StatusStrip()
        Me.Tsddb_Medidor = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsddb_Medidor_Tsmi_Medidor_Executada = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tcl_Dados_Tpg_Ramal = New System.Windows.Forms.TabPage()
        Me.Sts_Clientes_Ramal_Pendentes = New System.Windows.Forms.StatusStrip()
        Me.Tsddb_Ramal = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsddb_Ramal_Tsmi_Ramal_Executada = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Dwg_Clientes_Ramal_Pendentes = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Troca = New System.Windows.Forms.TabPage()
        Me.Dwg_Clientes_Pendentes_Troca = New System.Windows.Forms.DataGridView()
        Me.Sts_Clientes_Pendentes_Troca = New System.Windows.Forms.StatusStrip()
        Me.Tsddb_Troca = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsddb_Troca_Tsmi_Troca_Executada = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Row_Find = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Dwg_Clientes_Pendentes_Outros = New System.Windows.Forms.DataGridView()
        Me.Sts_Clientes_Pendentes_Outros = New System.Windows.Forms.StatusStrip()
        Me.Tsddb_Outros = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsddb_Outros_Tsmi_Outros_Executada = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Row_Find = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tcl_Dados_Tpg_Ligacao = New System.Windows.Forms.TabPage()
        Me.Dwg_Clientes_Pendentes_Ligacao = New System.Windows.Forms.DataGridView()
        Me.Sts_Clientes_Pendentes_Ligacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tcl_Dados_Tpg_Clientes = New System.Windows.Forms.TabPage()
        Me.Dwg_Clientes_Pendentes = New System.Windows.Forms.DataGridView()
        Me.Sts_Clientes_Pendentes = New System.Windows.Forms.StatusStrip()
        Me.Sts_Clientes_Pendentes_Tssl_Row_Find = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Clientes_Pendentes_Tssl_Rows_Count = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Pnl_Filter_Zlcs = New System.Windows.Forms.Panel()
        Me.Txt_Filter_Zlcs = New System.Windows.Forms.TextBox()
        Me.Chk_Filter_Zlcs = New System.Windows.Forms.CheckBox()
        Me.Chk_Filter_Verify = New System.Windows.Forms.CheckBox()
        Me.Chk_Filter_Uc_Situation = New System.Windows.Forms.CheckBox()
        Me.Cmb_Situacao_Un_Consumidor = New System.Windows.Forms.ComboBox()
        Me.Pnl_Filtros = New System.Windows.Forms.Panel()
        Me.Chk_Filter_News = New System.Windows.Forms.CheckBox()
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Rbt_Filter_Eq_Meterage = New System.Windows.Forms.RadioButton()
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Fim = New System.Windows.Forms.Label()
        Me.Chk_Os_Concluida_Aprovada = New System.Windows.Forms.CheckBox()
        Me.Txt_Sg_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Sts_Barra_Progresso = New System.Windows.Forms.StatusStrip()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Pnl_Clientes_Pendentes.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Desativacao.SuspendLayout()
        CType(Me.Dwg_Clientes_Pendentes_Desativacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Clientes_Pendentes_Desativacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Medidores.SuspendLayout()
        CType(Me.Dwg_Clientes_Medidores_Pendentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Clientes_Medidores_Pendentes.SuspendLayout()
        Me.Tcl_Dados_Tpg_Ramal.SuspendLayout()
        Me.Sts_Clientes_Ramal_Pendentes.SuspendLayout()
        CType(Me.Dwg_Clientes_Ramal_Pendentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Troca.SuspendLayout()
        CType(Me.Dwg_Clientes_Pendentes_Troca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Clientes_Pendentes_Troca.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        CType(Me.Dwg_Clientes_Pendentes_Outros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Clientes_Pendentes_Outros.SuspendLayout()
        Me.Tcl_Dados_Tpg_Ligacao.SuspendLayout()
        CType(Me.Dwg_Clientes_Pendentes_Ligacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Clientes_Pendentes_Ligacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Clientes.SuspendLayout()
        CType(Me.Dwg_Clientes_Pendentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sts_Clientes_Pendentes.SuspendLayout()
        Me.Pnl_Filter_Zlcs.SuspendLayout()
        Me.Pnl_Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(1252, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(61, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Pesquisar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ToolTipText = "Pesquisar (Alt + P ou F9)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ToolTipText = "Fechar (Alt + F ou ESC)"
        '
        'Tsp_Barra_Opcoes_Tsb_Un_Consumidor
        '
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Image = My.Resources.Resources.consumidor32x32
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Name = "Tsp_Barra_Opcoes_Tsb_Un_Consumidor"
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Size = New System.Drawing.Size(77, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.Text = "Consumidor"
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor.ToolTipText = "Consumidores"
        '
        'Txt_Nome
        '
        Me.Txt_Nome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Nome.Enabled = False
        Me.Txt_Nome.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nome.Location = New System.Drawing.Point(102, 81)
        Me.Txt_Nome.MaxLength = 6
        Me.Txt_Nome.Name = "Txt_Nome"
        Me.Txt_Nome.ReadOnly = True
        Me.Txt_Nome.Size = New System.Drawing.Size(1138, 23)
        Me.Txt_Nome.TabIndex = 26
        '
        'Rbt_Fiter_Description
        '
        Me.Rbt_Fiter_Description.AutoSize = True
        Me.Rbt_Fiter_Description.Location = New System.Drawing.Point(8, 83)
        Me.Rbt_Fiter_Description.Name = "Rbt_Fiter_Description"
        Me.Rbt_Fiter_Description.Size = New System.Drawing.Size(58, 19)
        Me.Rbt_Fiter_Description.TabIndex = 25
        Me.Rbt_Fiter_Description.Text = "Nome"
        Me.Rbt_Fiter_Description.UseVisualStyleBackColor = True
        '
        'Dtp_Dt_Termino
        '
        Me.Dtp_Dt_Termino.Enabled = False
        Me.Dtp_Dt_Termino.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Termino.Location = New System.Drawing.Point(225, 3)
        Me.Dtp_Dt_Termino.Name = "Dtp_Dt_Termino"
        Me.Dtp_Dt_Termino.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Termino.TabIndex = 3
        Me.Dtp_Dt_Termino.TabStop = False
        '
        'Dtp_Dt_Inicio
        '
        Me.Dtp_Dt_Inicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inicio.Location = New System.Drawing.Point(102, 3)
        Me.Dtp_Dt_Inicio.Name = "Dtp_Dt_Inicio"
        Me.Dtp_Dt_Inicio.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inicio.TabIndex = 1
        '
        'Txt_Conta
        '
        Me.Txt_Conta.Enabled = False
        Me.Txt_Conta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Conta.Location = New System.Drawing.Point(178, 29)
        Me.Txt_Conta.MaxLength = 6
        Me.Txt_Conta.Name = "Txt_Conta"
        Me.Txt_Conta.ReadOnly = True
        Me.Txt_Conta.Size = New System.Drawing.Size(70, 23)
        Me.Txt_Conta.TabIndex = 10
        '
        'Txt_Zona
        '
        Me.Txt_Zona.Enabled = False
        Me.Txt_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Zona.Location = New System.Drawing.Point(102, 29)
        Me.Txt_Zona.MaxLength = 3
        Me.Txt_Zona.Name = "Txt_Zona"
        Me.Txt_Zona.ReadOnly = True
        Me.Txt_Zona.Size = New System.Drawing.Size(42, 23)
        Me.Txt_Zona.TabIndex = 8
        '
        'Txt_Livro
        '
        Me.Txt_Livro.Enabled = False
        Me.Txt_Livro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Livro.Location = New System.Drawing.Point(146, 29)
        Me.Txt_Livro.MaxLength = 2
        Me.Txt_Livro.Name = "Txt_Livro"
        Me.Txt_Livro.ReadOnly = True
        Me.Txt_Livro.Size = New System.Drawing.Size(30, 23)
        Me.Txt_Livro.TabIndex = 9
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(197, 7)
        Me.Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Me.Lbl_Dt_Termino.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_Dt_Termino.TabIndex = 2
        Me.Lbl_Dt_Termino.Text = "Até:"
        Me.Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Rbt_Filter_Zona_Livro_Conta
        '
        Me.Rbt_Filter_Zona_Livro_Conta.AutoSize = True
        Me.Rbt_Filter_Zona_Livro_Conta.Location = New System.Drawing.Point(8, 31)
        Me.Rbt_Filter_Zona_Livro_Conta.Name = "Rbt_Filter_Zona_Livro_Conta"
        Me.Rbt_Filter_Zona_Livro_Conta.Size = New System.Drawing.Size(71, 19)
        Me.Rbt_Filter_Zona_Livro_Conta.TabIndex = 7
        Me.Rbt_Filter_Zona_Livro_Conta.Text = "Z / L / C:"
        Me.Rbt_Filter_Zona_Livro_Conta.UseVisualStyleBackColor = True
        '
        'Rbt_Fiter_Date_Conection
        '
        Me.Rbt_Fiter_Date_Conection.AutoSize = True
        Me.Rbt_Fiter_Date_Conection.Checked = True
        Me.Rbt_Fiter_Date_Conection.Location = New System.Drawing.Point(8, 5)
        Me.Rbt_Fiter_Date_Conection.Name = "Rbt_Fiter_Date_Conection"
        Me.Rbt_Fiter_Date_Conection.Size = New System.Drawing.Size(69, 19)
        Me.Rbt_Fiter_Date_Conection.TabIndex = 0
        Me.Rbt_Fiter_Date_Conection.TabStop = True
        Me.Rbt_Fiter_Date_Conection.Text = "Período:"
        Me.Rbt_Fiter_Date_Conection.UseVisualStyleBackColor = True
        '
        'Chk_Filter_All
        '
        Me.Chk_Filter_All.AutoSize = True
        Me.Chk_Filter_All.Location = New System.Drawing.Point(567, 31)
        Me.Chk_Filter_All.Name = "Chk_Filter_All"
        Me.Chk_Filter_All.Size = New System.Drawing.Size(95, 19)
        Me.Chk_Filter_All.TabIndex = 13
        Me.Chk_Filter_All.TabStop = False
        Me.Chk_Filter_All.Text = "Todas as U.C."
        Me.Chk_Filter_All.UseVisualStyleBackColor = True
        '
        'Pnl_Clientes_Pendentes
        '
        Me.Pnl_Clientes_Pendentes.Controls.Add(Me.Tcl_Dados)
        Me.Pnl_Clientes_Pendentes.Controls.Add(Me.Pnl_Filter_Zlcs)
        Me.Pnl_Clientes_Pendentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Clientes_Pendentes.Location = New System.Drawing.Point(0, 162)
        Me.Pnl_Clientes_Pendentes.Name = "Pnl_Clientes_Pendentes"
        Me.Pnl_Clientes_Pendentes.Padding = New System.Windows.Forms.Padding(6)
        Me.Pnl_Clientes_Pendentes.Size = New System.Drawing.Size(1252, 335)
        Me.Pnl_Clientes_Pendentes.TabIndex = 0
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Desativacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Medidores)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Ramal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Troca)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Ligacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Clientes)
        Me.Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados.Location = New System.Drawing.Point(96, 6)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(1150, 323)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Desativacao
        '
        Me.Tcl_Dados_Tpg_Desativacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Desativacao.Controls.Add(Me.Dwg_Clientes_Pendentes_Desativacao)
        Me.Tcl_Dados_Tpg_Desativacao.Controls.Add(Me.Sts_Clientes_Pendentes_Desativacao)
        Me.Tcl_Dados_Tpg_Desativacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Desativacao.Name = "Tcl_Dados_Tpg_Desativacao"
        Me.Tcl_Dados_Tpg_Desativacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Desativacao.Size = New System.Drawing.Size(1142, 295)
        Me.Tcl_Dados_Tpg_Desativacao.TabIndex = 0
        Me.Tcl_Dados_Tpg_Desativacao.Text = "Desativações"
        '
        'Dwg_Clientes_Pendentes_Desativacao
        '
        Me.Dwg_Clientes_Pendentes_Desativacao.AllowUserToAddRows = False
        Me.Dwg_Clientes_Pendentes_Desativacao.AllowUserToDeleteRows = False
        Me.Dwg_Clientes_Pendentes_Desativacao.AllowUserToOrderColumns = True
        Me.Dwg_Clientes_Pendentes_Desativacao.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Clientes_Pendentes_Desativacao.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Clientes_Pendentes_Desativacao.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Desativacao.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Clientes_Pendentes_Desativacao.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Clientes_Pendentes_Desativacao.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Clientes_Pendentes_Desativacao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Clientes_Pendentes_Desativacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Clientes_Pendentes_Desativacao.EnableHeadersVisualStyles = False
        Me.Dwg_Clientes_Pendentes_Desativacao.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Desativacao.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Clientes_Pendentes_Desativacao.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Clientes_Pendentes_Desativacao.Name = "Dwg_Clientes_Pendentes_Desativacao"
        Me.Dwg_Clientes_Pendentes_Desativacao.ReadOnly = True
        Me.Dwg_Clientes_Pendentes_Desativacao.RowHeadersVisible = False
        Me.Dwg_Clientes_Pendentes_Desativacao.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Clientes_Pendentes_Desativacao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Clientes_Pendentes_Desativacao.ShowCellToolTips = False
        Me.Dwg_Clientes_Pendentes_Desativacao.Size = New System.Drawing.Size(1136, 267)
        Me.Dwg_Clientes_Pendentes_Desativacao.TabIndex = 0
        '
        'Sts_Clientes_Pendentes_Desativacao
        '
        Me.Sts_Clientes_Pendentes_Desativacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Desativacao, Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find, Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count})
        Me.Sts_Clientes_Pendentes_Desativacao.Location = New System.Drawing.Point(3, 270)
        Me.Sts_Clientes_Pendentes_Desativacao.Name = "Sts_Clientes_Pendentes_Desativacao"
        Me.Sts_Clientes_Pendentes_Desativacao.Size = New System.Drawing.Size(1136, 22)
        Me.Sts_Clientes_Pendentes_Desativacao.SizingGrip = False
        Me.Sts_Clientes_Pendentes_Desativacao.TabIndex = 1
        Me.Sts_Clientes_Pendentes_Desativacao.Text = "StatusStrip1"
        '
        'Tsddb_Desativacao
        '
        Me.Tsddb_Desativacao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsddb_Desativacao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada})
        Me.Tsddb_Desativacao.Image = My.Resources.Resources.Opcao16x16
        Me.Tsddb_Desativacao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsddb_Desativacao.Name = "Tsddb_Desativacao"
        Me.Tsddb_Desativacao.Size = New System.Drawing.Size(29, 20)
        Me.Tsddb_Desativacao.Text = "Opções de Desativação"
        '
        'Tsddb_Desativacao_Tsmi_Desativacao_Executada
        '
        Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada.Name = "Tsddb_Desativacao_Tsmi_Desativacao_Executada"
        Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada.Size = New System.Drawing.Size(194, 22)
        Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada.Text = "Desativação Executada"
        Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsddb_Desativacao_Tsmi_Desativacao_Executada.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find
        '
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find.Name = "Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find"
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find.Size = New System.Drawing.Size(127, 17)
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find.Text = "Registros Encontrados:"
        '
        'Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count
        '
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count.Name = "Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count"
        Me.Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count.Size = New System.Drawing.Size(0, 17)
        '
        'Tcl_Dados_Tpg_Medidores
        '
        Me.Tcl_Dados_Tpg_Medidores.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Medidores.Controls.Add(Me.Dwg_Clientes_Medidores_Pendentes)
        Me.Tcl_Dados_Tpg_Medidores.Controls.Add(Me.Sts_Clientes_Medidores_Pendentes)
        Me.Tcl_Dados_Tpg_Medidores.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Medidores.Name = "Tcl_Dados_Tpg_Medidores"
        Me.Tcl_Dados_Tpg_Medidores.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Medidores.Size = New System.Drawing.Size(1142, 295)
        Me.Tcl_Dados_Tpg_Medidores.TabIndex = 1
        Me.Tcl_Dados_Tpg_Medidores.Text = "Medidor"
        '
        'Dwg_Clientes_Medidores_Pendentes
        '
        Me.Dwg_Clientes_Medidores_Pendentes.AllowUserToAddRows = False
        Me.Dwg_Clientes_Medidores_Pendentes.AllowUserToDeleteRows = False
        Me.Dwg_Clientes_Medidores_Pendentes.AllowUserToOrderColumns = True
        Me.Dwg_Clientes_Medidores_Pendentes.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Clientes_Medidores_Pendentes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Clientes_Medidores_Pendentes.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Medidores_Pendentes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Clientes_Medidores_Pendentes.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Clientes_Medidores_Pendentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Clientes_Medidores_Pendentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Clientes_Medidores_Pendentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Clientes_Medidores_Pendentes.EnableHeadersVisualStyles = False
        Me.Dwg_Clientes_Medidores_Pendentes.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Medidores_Pendentes.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Clientes_Medidores_Pendentes.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Clientes_Medidores_Pendentes.Name = "Dwg_Clientes_Medidores_Pendentes"
        Me.Dwg_Clientes_Medidores_Pendentes.ReadOnly = True
        Me.Dwg_Clientes_Medidores_Pendentes.RowHeadersVisible = False
        Me.Dwg_Clientes_Medidores_Pendentes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Clientes_Medidores_Pendentes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Clientes_Medidores_Pendentes.ShowCellToolTips = False
        Me.Dwg_Clientes_Medidores_Pendentes.Size = New System.Drawing.Size(1136, 267)
        Me.Dwg_Clientes_Medidores_Pendentes.TabIndex = 0
        '
        'Sts_Clientes_Medidores_Pendentes
        '
        Me.Sts_Clientes_Medidores_Pendentes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Medidor, Me.Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find, Me.Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count})
        Me.Sts_Clientes_Medidores_Pendentes.Location = New System.Drawing.Point(3, 270)
        Me.Sts_Clientes_Medidores_Pendentes.Name = "Sts_Clientes_Medidores_Pendentes"
        Me.Sts_Clientes_Medidores_Pendentes.Size = New System.Drawing.Size(1136, 22)
        Me.Sts_Clientes_Medidores_Pendentes.SizingGrip = False
        Me.Sts_Clientes_Medidores_Pendentes.TabIndex = 1
        Me.Sts_Clientes_Medidores_Pendentes.Text = "StatusStrip1"
        '
        'Tsddb_Medidor
        '
        Me.Tsddb_Medidor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsddb_Medidor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Medidor_Tsmi_Medidor_Executada})
        Me.Tsddb_Medidor.Image = My.Resources.Resources.Opcao16x16
        Me.Tsddb_Medidor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsddb_Medidor.Name = "Tsddb_Medidor"
        Me.Tsddb_Medidor.Size = New System.Drawing.Size(29, 20)
        Me.Tsddb_Medidor.Text = "Opções de Medidor"
        '
        'Tsddb_Medidor_Tsmi_Medidor_Executada
        '
        Me.Tsddb_Medidor_Tsmi_Medidor_Executada.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tsddb_Medidor_Tsmi_Medidor_Executada.Name = "Tsddb_Medidor_Tsmi_Medidor_Executada"
        Me.Tsddb_Medidor_Tsmi_Medidor_Executada.Size = New System.Drawing.Size(177, 22)
        Me.Tsddb_Medidor_Tsmi_Medidor_Executada.Text = "Medidor Executado"
        Me.Tsddb_Medidor_Tsmi_Medidor_Executada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsddb_Medidor_Tsmi_Medidor_Executada.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find
        '
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find.Name = "Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find"
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find.Size = New System.Drawing.Size(127, 17)
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find.Text = "Registros Encontrados:"
        '
        'Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count
        '
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count.Name = "Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count"
        Me.Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count.Size = New System.Drawing.Size(0, 17)
        '
        'Tcl_Dados_Tpg_Ramal
        '
        Me.Tcl_Dados_Tpg_Ramal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Ramal.Controls.Add(Me.Dwg_Clientes_Ramal_Pendentes)
        Me.Tcl_Dados_Tpg_Ramal.Controls.Add(Me.Sts_Clientes_Ramal_Pendentes)
        Me.Tcl_Dados_Tpg_Ramal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Ramal.Name = "Tcl_Dados_Tpg_Ramal"
        Me.Tcl_Dados_Tpg_Ramal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Ramal.Size = New System.Drawing.Size(1142, 295)
        Me.Tcl_Dados_Tpg_Ramal.TabIndex = 2
        Me.Tcl_Dados_Tpg_Ramal.Text = "Ramal Ligação"
        '
        'Sts_Clientes_Ramal_Pendentes
        '
        Me.Sts_Clientes_Ramal_Pendentes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Ramal, Me.Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find, Me.Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count})
        Me.Sts_Clientes_Ramal_Pendentes.Location = New System.Drawing.Point(3, 270)
        Me.Sts_Clientes_Ramal_Pendentes.Name = "Sts_Clientes_Ramal_Pendentes"
        Me.Sts_Clientes_Ramal_Pendentes.Size = New System.Drawing.Size(1136, 22)
        Me.Sts_Clientes_Ramal_Pendentes.SizingGrip = False
        Me.Sts_Clientes_Ramal_Pendentes.TabIndex = 1
        Me.Sts_Clientes_Ramal_Pendentes.Text = "StatusStrip1"
        '
        'Tsddb_Ramal
        '
        Me.Tsddb_Ramal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsddb_Ramal.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Ramal_Tsmi_Ramal_Executada})
        Me.Tsddb_Ramal.Image = My.Resources.Resources.Opcao16x16
        Me.Tsddb_Ramal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsddb_Ramal.Name = "Tsddb_Ramal"
        Me.Tsddb_Ramal.Size = New System.Drawing.Size(29, 20)
        Me.Tsddb_Ramal.Text = "Opções de Ramal"
        '
        'Tsddb_Ramal_Tsmi_Ramal_Executada
        '
        Me.Tsddb_Ramal_Tsmi_Ramal_Executada.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tsddb_Ramal_Tsmi_Ramal_Executada.Name = "Tsddb_Ramal_Tsmi_Ramal_Executada"
        Me.Tsddb_Ramal_Tsmi_Ramal_Executada.Size = New System.Drawing.Size(165, 22)
        Me.Tsddb_Ramal_Tsmi_Ramal_Executada.Text = "Ramal Executado"
        Me.Tsddb_Ramal_Tsmi_Ramal_Executada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsddb_Ramal_Tsmi_Ramal_Executada.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find
        '
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find.Name = "Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find"
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find.Size = New System.Drawing.Size(127, 17)
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find.Text = "Registros Encontrados:"
        '
        'Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count
        '
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count.Name = "Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count"
        Me.Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count.Size = New System.Drawing.Size(0, 17)
        '
        'Dwg_Clientes_Ramal_Pendentes
        '
        Me.Dwg_Clientes_Ramal_Pendentes.AllowUserToAddRows = False
        Me.Dwg_Clientes_Ramal_Pendentes.AllowUserToDeleteRows = False
        Me.Dwg_Clientes_Ramal_Pendentes.AllowUserToOrderColumns = True
        Me.Dwg_Clientes_Ramal_Pendentes.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Clientes_Ramal_Pendentes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dwg_Clientes_Ramal_Pendentes.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Ramal_Pendentes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Clientes_Ramal_Pendentes.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Clientes_Ramal_Pendentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Dwg_Clientes_Ramal_Pendentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Clientes_Ramal_Pendentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Clientes_Ramal_Pendentes.EnableHeadersVisualStyles = False
        Me.Dwg_Clientes_Ramal_Pendentes.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Ramal_Pendentes.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Clientes_Ramal_Pendentes.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Clientes_Ramal_Pendentes.Name = "Dwg_Clientes_Ramal_Pendentes"
        Me.Dwg_Clientes_Ramal_Pendentes.ReadOnly = True
        Me.Dwg_Clientes_Ramal_Pendentes.RowHeadersVisible = False
        Me.Dwg_Clientes_Ramal_Pendentes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Clientes_Ramal_Pendentes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Clientes_Ramal_Pendentes.ShowCellToolTips = False
        Me.Dwg_Clientes_Ramal_Pendentes.Size = New System.Drawing.Size(1136, 267)
        Me.Dwg_Clientes_Ramal_Pendentes.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Troca
        '
        Me.Tcl_Dados_Tpg_Troca.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Troca.Controls.Add(Me.Dwg_Clientes_Pendentes_Troca)
        Me.Tcl_Dados_Tpg_Troca.Controls.Add(Me.Sts_Clientes_Pendentes_Troca)
        Me.Tcl_Dados_Tpg_Troca.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Troca.Name = "Tcl_Dados_Tpg_Troca"
        Me.Tcl_Dados_Tpg_Troca.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Troca.Size = New System.Drawing.Size(1142, 295)
        Me.Tcl_Dados_Tpg_Troca.TabIndex = 3
        Me.Tcl_Dados_Tpg_Troca.Text = "Troca"
        '
        'Dwg_Clientes_Pendentes_Troca
        '
        Me.Dwg_Clientes_Pendentes_Troca.AllowUserToAddRows = False
        Me.Dwg_Clientes_Pendentes_Troca.AllowUserToDeleteRows = False
        Me.Dwg_Clientes_Pendentes_Troca.AllowUserToOrderColumns = True
        Me.Dwg_Clientes_Pendentes_Troca.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Clientes_Pendentes_Troca.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Dwg_Clientes_Pendentes_Troca.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Troca.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Clientes_Pendentes_Troca.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Clientes_Pendentes_Troca.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Dwg_Clientes_Pendentes_Troca.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Clientes_Pendentes_Troca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Clientes_Pendentes_Troca.EnableHeadersVisualStyles = False
        Me.Dwg_Clientes_Pendentes_Troca.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Troca.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Clientes_Pendentes_Troca.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Clientes_Pendentes_Troca.Name = "Dwg_Clientes_Pendentes_Troca"
        Me.Dwg_Clientes_Pendentes_Troca.ReadOnly = True
        Me.Dwg_Clientes_Pendentes_Troca.RowHeadersVisible = False
        Me.Dwg_Clientes_Pendentes_Troca.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Clientes_Pendentes_Troca.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Clientes_Pendentes_Troca.ShowCellErrors = False
        Me.Dwg_Clientes_Pendentes_Troca.ShowCellToolTips = False
        Me.Dwg_Clientes_Pendentes_Troca.ShowEditingIcon = False
        Me.Dwg_Clientes_Pendentes_Troca.ShowRowErrors = False
        Me.Dwg_Clientes_Pendentes_Troca.Size = New System.Drawing.Size(1136, 267)
        Me.Dwg_Clientes_Pendentes_Troca.TabIndex = 0
        '
        'Sts_Clientes_Pendentes_Troca
        '
        Me.Sts_Clientes_Pendentes_Troca.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Troca, Me.Sts_Clientes_Pendentes_Troca_Tssl_Row_Find, Me.Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count})
        Me.Sts_Clientes_Pendentes_Troca.Location = New System.Drawing.Point(3, 270)
        Me.Sts_Clientes_Pendentes_Troca.Name = "Sts_Clientes_Pendentes_Troca"
        Me.Sts_Clientes_Pendentes_Troca.Size = New System.Drawing.Size(1136, 22)
        Me.Sts_Clientes_Pendentes_Troca.SizingGrip = False
        Me.Sts_Clientes_Pendentes_Troca.TabIndex = 1
        Me.Sts_Clientes_Pendentes_Troca.Text = "StatusStrip1"
        '
        'Tsddb_Troca
        '
        Me.Tsddb_Troca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsddb_Troca.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Troca_Tsmi_Troca_Executada})
        Me.Tsddb_Troca.Image = My.Resources.Resources.Opcao16x16
        Me.Tsddb_Troca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsddb_Troca.Name = "Tsddb_Troca"
        Me.Tsddb_Troca.Size = New System.Drawing.Size(29, 20)
        Me.Tsddb_Troca.Text = "Opções de Troca"
        '
        'Tsddb_Troca_Tsmi_Troca_Executada
        '
        Me.Tsddb_Troca_Tsmi_Troca_Executada.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tsddb_Troca_Tsmi_Troca_Executada.Name = "Tsddb_Troca_Tsmi_Troca_Executada"
        Me.Tsddb_Troca_Tsmi_Troca_Executada.Size = New System.Drawing.Size(159, 22)
        Me.Tsddb_Troca_Tsmi_Troca_Executada.Text = "Troca Executada"
        Me.Tsddb_Troca_Tsmi_Troca_Executada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsddb_Troca_Tsmi_Troca_Executada.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'Sts_Clientes_Pendentes_Troca_Tssl_Row_Find
        '
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Row_Find.Name = "Sts_Clientes_Pendentes_Troca_Tssl_Row_Find"
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Row_Find.Size = New System.Drawing.Size(127, 17)
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Row_Find.Text = "Registros Encontrados:"
        '
        'Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count
        '
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count.Name = "Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count"
        Me.Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count.Size = New System.Drawing.Size(0, 17)
        '
        'Tcl_Dados_Tpg_Outros
        '
        Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Dwg_Clientes_Pendentes_Outros)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Sts_Clientes_Pendentes_Outros)
        Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Me.Tcl_Dados_Tpg_Outros.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(1142, 295)
        Me.Tcl_Dados_Tpg_Outros.TabIndex = 4
        Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Dwg_Clientes_Pendentes_Outros
        '
        Me.Dwg_Clientes_Pendentes_Outros.AllowUserToAddRows = False
        Me.Dwg_Clientes_Pendentes_Outros.AllowUserToDeleteRows = False
        Me.Dwg_Clientes_Pendentes_Outros.AllowUserToOrderColumns = True
        Me.Dwg_Clientes_Pendentes_Outros.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Clientes_Pendentes_Outros.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Dwg_Clientes_Pendentes_Outros.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Outros.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Clientes_Pendentes_Outros.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Clientes_Pendentes_Outros.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Dwg_Clientes_Pendentes_Outros.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Clientes_Pendentes_Outros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Clientes_Pendentes_Outros.EnableHeadersVisualStyles = False
        Me.Dwg_Clientes_Pendentes_Outros.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Outros.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Clientes_Pendentes_Outros.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Clientes_Pendentes_Outros.Name = "Dwg_Clientes_Pendentes_Outros"
        Me.Dwg_Clientes_Pendentes_Outros.ReadOnly = True
        Me.Dwg_Clientes_Pendentes_Outros.RowHeadersVisible = False
        Me.Dwg_Clientes_Pendentes_Outros.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Clientes_Pendentes_Outros.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Clientes_Pendentes_Outros.ShowCellErrors = False
        Me.Dwg_Clientes_Pendentes_Outros.ShowCellToolTips = False
        Me.Dwg_Clientes_Pendentes_Outros.ShowEditingIcon = False
        Me.Dwg_Clientes_Pendentes_Outros.ShowRowErrors = False
        Me.Dwg_Clientes_Pendentes_Outros.Size = New System.Drawing.Size(1136, 267)
        Me.Dwg_Clientes_Pendentes_Outros.TabIndex = 0
        '
        'Sts_Clientes_Pendentes_Outros
        '
        Me.Sts_Clientes_Pendentes_Outros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Outros, Me.Sts_Clientes_Pendentes_Outros_Tssl_Row_Find, Me.Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count})
        Me.Sts_Clientes_Pendentes_Outros.Location = New System.Drawing.Point(3, 270)
        Me.Sts_Clientes_Pendentes_Outros.Name = "Sts_Clientes_Pendentes_Outros"
        Me.Sts_Clientes_Pendentes_Outros.Size = New System.Drawing.Size(1136, 22)
        Me.Sts_Clientes_Pendentes_Outros.SizingGrip = False
        Me.Sts_Clientes_Pendentes_Outros.TabIndex = 1
        Me.Sts_Clientes_Pendentes_Outros.Text = "StatusStrip1"
        '
        'Tsddb_Outros
        '
        Me.Tsddb_Outros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsddb_Outros.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsddb_Outros_Tsmi_Outros_Executada})
        Me.Tsddb_Outros.Image = My.Resources.Resources.Opcao16x16
        Me.Tsddb_Outros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsddb_Outros.Name = "Tsddb_Outros"
        Me.Tsddb_Outros.Size = New System.Drawing.Size(29, 20)
        Me.Tsddb_Outros.Text = "Opções de Outros"
        '
        'Tsddb_Outros_Tsmi_Outros_Executada
        '
        Me.Tsddb_Outros_Tsmi_Outros_Executada.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tsddb_Outros_Tsmi_Outros_Executada.Name = "Tsddb_Outros_Tsmi_Outros_Executada"
        Me.Tsddb_Outros_Tsmi_Outros_Executada.Size = New System.Drawing.Size(168, 22)
        Me.Tsddb_Outros_Tsmi_Outros_Executada.Text = "Outros Executado"
        Me.Tsddb_Outros_Tsmi_Outros_Executada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tsddb_Outros_Tsmi_Outros_Executada.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'Sts_Clientes_Pendentes_Outros_Tssl_Row_Find
        '
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Row_Find.Name = "Sts_Clientes_Pendentes_Outros_Tssl_Row_Find"
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Row_Find.Size = New System.Drawing.Size(127, 17)
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Row_Find.Text = "Registros Encontrados:"
        '
        'Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count
        '
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count.Name = "Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count"
        Me.Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count.Size = New System.Drawing.Size(0, 17)
        '
        'Tcl_Dados_Tpg_Ligacao
        '
        Me.Tcl_Dados_Tpg_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Ligacao.Controls.Add(Me.Dwg_Clientes_Pendentes_Ligacao)
        Me.Tcl_Dados_Tpg_Ligacao.Controls.Add(Me.Sts_Clientes_Pendentes_Ligacao)
        Me.Tcl_Dados_Tpg_Ligacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Ligacao.Name = "Tcl_Dados_Tpg_Ligacao"
        Me.Tcl_Dados_Tpg_Ligacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Ligacao.Size = New System.Drawing.Size(1142, 295)
        Me.Tcl_Dados_Tpg_Ligacao.TabIndex = 5
        Me.Tcl_Dados_Tpg_Ligacao.Text = "Ligação Nova"
        '
        'Dwg_Clientes_Pendentes_Ligacao
        '
        Me.Dwg_Clientes_Pendentes_Ligacao.AllowUserToAddRows = False
        Me.Dwg_Clientes_Pendentes_Ligacao.AllowUserToDeleteRows = False
        Me.Dwg_Clientes_Pendentes_Ligacao.AllowUserToOrderColumns = True
        Me.Dwg_Clientes_Pendentes_Ligacao.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Clientes_Pendentes_Ligacao.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Dwg_Clientes_Pendentes_Ligacao.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Ligacao.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Clientes_Pendentes_Ligacao.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Clientes_Pendentes_Ligacao.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.Dwg_Clientes_Pendentes_Ligacao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Clientes_Pendentes_Ligacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Clientes_Pendentes_Ligacao.EnableHeadersVisualStyles = False
        Me.Dwg_Clientes_Pendentes_Ligacao.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes_Ligacao.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Clientes_Pendentes_Ligacao.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Clientes_Pendentes_Ligacao.Name = "Dwg_Clientes_Pendentes_Ligacao"
        Me.Dwg_Clientes_Pendentes_Ligacao.ReadOnly = True
        Me.Dwg_Clientes_Pendentes_Ligacao.RowHeadersVisible = False
        Me.Dwg_Clientes_Pendentes_Ligacao.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Clientes_Pendentes_Ligacao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Clientes_Pendentes_Ligacao.ShowCellErrors = False
        Me.Dwg_Clientes_Pendentes_Ligacao.ShowCellToolTips = False
        Me.Dwg_Clientes_Pendentes_Ligacao.ShowEditingIcon = False
        Me.Dwg_Clientes_Pendentes_Ligacao.ShowRowErrors = False
        Me.Dwg_Clientes_Pendentes_Ligacao.Size = New System.Drawing.Size(1136, 267)
        Me.Dwg_Clientes_Pendentes_Ligacao.TabIndex = 0
        '
        'Sts_Clientes_Pendentes_Ligacao
        '
        Me.Sts_Clientes_Pendentes_Ligacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find, Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count})
        Me.Sts_Clientes_Pendentes_Ligacao.Location = New System.Drawing.Point(3, 270)
        Me.Sts_Clientes_Pendentes_Ligacao.Name = "Sts_Clientes_Pendentes_Ligacao"
        Me.Sts_Clientes_Pendentes_Ligacao.Size = New System.Drawing.Size(1136, 22)
        Me.Sts_Clientes_Pendentes_Ligacao.SizingGrip = False
        Me.Sts_Clientes_Pendentes_Ligacao.TabIndex = 1
        Me.Sts_Clientes_Pendentes_Ligacao.Text = "StatusStrip1"
        '
        'Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find
        '
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find.Name = "Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find"
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find.Size = New System.Drawing.Size(127, 17)
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find.Text = "Registros Encontrados:"
        '
        'Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count
        '
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count.Name = "Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count"
        Me.Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count.Size = New System.Drawing.Size(0, 17)
        '
        'Tcl_Dados_Tpg_Clientes
        '
        Me.Tcl_Dados_Tpg_Clientes.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Clientes.Controls.Add(Me.Dwg_Clientes_Pendentes)
        Me.Tcl_Dados_Tpg_Clientes.Controls.Add(Me.Sts_Clientes_Pendentes)
        Me.Tcl_Dados_Tpg_Clientes.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Clientes.Name = "Tcl_Dados_Tpg_Clientes"
        Me.Tcl_Dados_Tpg_Clientes.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Clientes.Size = New System.Drawing.Size(1142, 295)
        Me.Tcl_Dados_Tpg_Clientes.TabIndex = 6
        Me.Tcl_Dados_Tpg_Clientes.Text = "Consumidor"
        '
        'Dwg_Clientes_Pendentes
        '
        Me.Dwg_Clientes_Pendentes.AllowUserToAddRows = False
        Me.Dwg_Clientes_Pendentes.AllowUserToDeleteRows = False
        Me.Dwg_Clientes_Pendentes.AllowUserToOrderColumns = True
        Me.Dwg_Clientes_Pendentes.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Clientes_Pendentes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Dwg_Clientes_Pendentes.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Clientes_Pendentes.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Clientes_Pendentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Dwg_Clientes_Pendentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Clientes_Pendentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Clientes_Pendentes.EnableHeadersVisualStyles = False
        Me.Dwg_Clientes_Pendentes.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Clientes_Pendentes.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Clientes_Pendentes.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Clientes_Pendentes.Name = "Dwg_Clientes_Pendentes"
        Me.Dwg_Clientes_Pendentes.ReadOnly = True
        Me.Dwg_Clientes_Pendentes.RowHeadersVisible = False
        Me.Dwg_Clientes_Pendentes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Clientes_Pendentes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Clientes_Pendentes.ShowCellErrors = False
        Me.Dwg_Clientes_Pendentes.ShowCellToolTips = False
        Me.Dwg_Clientes_Pendentes.ShowEditingIcon = False
        Me.Dwg_Clientes_Pendentes.ShowRowErrors = False
        Me.Dwg_Clientes_Pendentes.Size = New System.Drawing.Size(1136, 267)
        Me.Dwg_Clientes_Pendentes.TabIndex = 0
        '
        'Sts_Clientes_Pendentes
        '
        Me.Sts_Clientes_Pendentes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Clientes_Pendentes_Tssl_Row_Find, Me.Sts_Clientes_Pendentes_Tssl_Rows_Count})
        Me.Sts_Clientes_Pendentes.Location = New System.Drawing.Point(3, 270)
        Me.Sts_Clientes_Pendentes.Name = "Sts_Clientes_Pendentes"
        Me.Sts_Clientes_Pendentes.Size = New System.Drawing.Size(1136, 22)
        Me.Sts_Clientes_Pendentes.SizingGrip = False
        Me.Sts_Clientes_Pendentes.TabIndex = 1
        Me.Sts_Clientes_Pendentes.Text = "StatusStrip1"
        '
        'Sts_Clientes_Pendentes_Tssl_Row_Find
        '
        Me.Sts_Clientes_Pendentes_Tssl_Row_Find.Name = "Sts_Clientes_Pendentes_Tssl_Row_Find"
        Me.Sts_Clientes_Pendentes_Tssl_Row_Find.Size = New System.Drawing.Size(127, 17)
        Me.Sts_Clientes_Pendentes_Tssl_Row_Find.Text = "Registros Encontrados:"
        '
        'Sts_Clientes_Pendentes_Tssl_Rows_Count
        '
        Me.Sts_Clientes_Pendentes_Tssl_Rows_Count.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts_Clientes_Pendentes_Tssl_Rows_Count.Name = "Sts_Clientes_Pendentes_Tssl_Rows_Count"
        Me.Sts_Clientes_Pendentes_Tssl_Rows_Count.Size = New System.Drawing.Size(0, 17)
        '
        'Pnl_Filter_Zlcs
        '
        Me.Pnl_Filter_Zlcs.Controls.Add(Me.Txt_Filter_Zlcs)
        Me.Pnl_Filter_Zlcs.Controls.Add(Me.Chk_Filter_Zlcs)
        Me.Pnl_Filter_Zlcs.Dock = System.Windows.Forms.DockStyle.Left
        Me.Pnl_Filter_Zlcs.Location = New System.Drawing.Point(6, 6)
        Me.Pnl_Filter_Zlcs.Name = "Pnl_Filter_Zlcs"
        Me.Pnl_Filter_Zlcs.Size = New System.Drawing.Size(90, 323)
        Me.Pnl_Filter_Zlcs.TabIndex = 0
        '
        'Txt_Filter_Zlcs
        '
        Me.Txt_Filter_Zlcs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Filter_Zlcs.Location = New System.Drawing.Point(0, 19)
        Me.Txt_Filter_Zlcs.Multiline = True
        Me.Txt_Filter_Zlcs.Name = "Txt_Filter_Zlcs"
        Me.Txt_Filter_Zlcs.ReadOnly = True
        Me.Txt_Filter_Zlcs.Size = New System.Drawing.Size(90, 304)
        Me.Txt_Filter_Zlcs.TabIndex = 1
        Me.Txt_Filter_Zlcs.TabStop = False
        '
        'Chk_Filter_Zlcs
        '
        Me.Chk_Filter_Zlcs.AutoSize = True
        Me.Chk_Filter_Zlcs.Dock = System.Windows.Forms.DockStyle.Top
        Me.Chk_Filter_Zlcs.Location = New System.Drawing.Point(0, 0)
        Me.Chk_Filter_Zlcs.Name = "Chk_Filter_Zlcs"
        Me.Chk_Filter_Zlcs.Size = New System.Drawing.Size(90, 19)
        Me.Chk_Filter_Zlcs.TabIndex = 0
        Me.Chk_Filter_Zlcs.TabStop = False
        Me.Chk_Filter_Zlcs.Text = "Por ZLCs"
        Me.Chk_Filter_Zlcs.UseVisualStyleBackColor = True
        '
        'Chk_Filter_Verify
        '
        Me.Chk_Filter_Verify.AutoSize = True
        Me.Chk_Filter_Verify.Checked = True
        Me.Chk_Filter_Verify.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Filter_Verify.Location = New System.Drawing.Point(567, 5)
        Me.Chk_Filter_Verify.Name = "Chk_Filter_Verify"
        Me.Chk_Filter_Verify.Size = New System.Drawing.Size(115, 19)
        Me.Chk_Filter_Verify.TabIndex = 5
        Me.Chk_Filter_Verify.TabStop = False
        Me.Chk_Filter_Verify.Text = "Todos Pendentes"
        Me.Chk_Filter_Verify.UseVisualStyleBackColor = True
        '
        'Chk_Filter_Uc_Situation
        '
        Me.Chk_Filter_Uc_Situation.AutoSize = True
        Me.Chk_Filter_Uc_Situation.Location = New System.Drawing.Point(263, 31)
        Me.Chk_Filter_Uc_Situation.Name = "Chk_Filter_Uc_Situation"
        Me.Chk_Filter_Uc_Situation.Size = New System.Drawing.Size(96, 19)
        Me.Chk_Filter_Uc_Situation.TabIndex = 11
        Me.Chk_Filter_Uc_Situation.TabStop = False
        Me.Chk_Filter_Uc_Situation.Text = "Situação U.C."
        Me.Chk_Filter_Uc_Situation.UseVisualStyleBackColor = True
        '
        'Cmb_Situacao_Un_Consumidor
        '
        Me.Cmb_Situacao_Un_Consumidor.Enabled = False
        Me.Cmb_Situacao_Un_Consumidor.FormattingEnabled = True
        Me.Cmb_Situacao_Un_Consumidor.Location = New System.Drawing.Point(365, 29)
        Me.Cmb_Situacao_Un_Consumidor.Name = "Cmb_Situacao_Un_Consumidor"
        Me.Cmb_Situacao_Un_Consumidor.Size = New System.Drawing.Size(182, 23)
        Me.Cmb_Situacao_Un_Consumidor.TabIndex = 12
        '
        'Pnl_Filtros
        '
        Me.Pnl_Filtros.Controls.Add(Me.Chk_Filter_News)
        Me.Pnl_Filtros.Controls.Add(Me.Cmb_Situacao_Un_Consumidor)
        Me.Pnl_Filtros.Controls.Add(Me.Chk_Filter_Uc_Situation)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Conta)
        Me.Pnl_Filtros.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Pnl_Filtros.Controls.Add(Me.Rbt_Filter_Eq_Meterage)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Dt_Termino)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Pnl_Filtros.Controls.Add(Me.Lbl_Id_Pat)
        Me.Pnl_Filtros.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Pnl_Filtros.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Id_Pat)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Ds_Pat)
        Me.Pnl_Filtros.Controls.Add(Me.Lbl_Dt_Fim)
        Me.Pnl_Filtros.Controls.Add(Me.Chk_Os_Concluida_Aprovada)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Sg_Eq_Medidor)
        Me.Pnl_Filtros.Controls.Add(Me.Chk_Filter_Verify)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Nome)
        Me.Pnl_Filtros.Controls.Add(Me.Chk_Filter_All)
        Me.Pnl_Filtros.Controls.Add(Me.Rbt_Fiter_Description)
        Me.Pnl_Filtros.Controls.Add(Me.Dtp_Dt_Termino)
        Me.Pnl_Filtros.Controls.Add(Me.Dtp_Dt_Inicio)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Zona)
        Me.Pnl_Filtros.Controls.Add(Me.Txt_Livro)
        Me.Pnl_Filtros.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Pnl_Filtros.Controls.Add(Me.Rbt_Filter_Zona_Livro_Conta)
        Me.Pnl_Filtros.Controls.Add(Me.Rbt_Fiter_Date_Conection)
        Me.Pnl_Filtros.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Filtros.Location = New System.Drawing.Point(0, 54)
        Me.Pnl_Filtros.Name = "Pnl_Filtros"
        Me.Pnl_Filtros.Size = New System.Drawing.Size(1252, 108)
        Me.Pnl_Filtros.TabIndex = 1
        '
        'Chk_Filter_News
        '
        Me.Chk_Filter_News.AutoSize = True
        Me.Chk_Filter_News.Checked = True
        Me.Chk_Filter_News.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Filter_News.Location = New System.Drawing.Point(688, 5)
        Me.Chk_Filter_News.Name = "Chk_Filter_News"
        Me.Chk_Filter_News.Size = New System.Drawing.Size(155, 19)
        Me.Chk_Filter_News.TabIndex = 6
        Me.Chk_Filter_News.TabStop = False
        Me.Chk_Filter_News.Text = "Somente Novos Clientes"
        Me.Chk_Filter_News.UseVisualStyleBackColor = True
        '
        'Lbl_Dt_Inicio
        '
        Me.Lbl_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Inicio.AutoSize = True
        Me.Lbl_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(1050, 59)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 21
        Me.Lbl_Dt_Inicio.Text = "De"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Rbt_Filter_Eq_Meterage
        '
        Me.Rbt_Filter_Eq_Meterage.AutoSize = True
        Me.Rbt_Filter_Eq_Meterage.Location = New System.Drawing.Point(8, 57)
        Me.Rbt_Filter_Eq_Meterage.Name = "Rbt_Filter_Eq_Meterage"
        Me.Rbt_Filter_Eq_Meterage.Size = New System.Drawing.Size(89, 19)
        Me.Rbt_Filter_Eq_Meterage.TabIndex = 14
        Me.Rbt_Filter_Eq_Meterage.Text = "Nr.Medidor:"
        Me.Rbt_Filter_Eq_Meterage.UseVisualStyleBackColor = True
        '
        'Txt_Dt_Termino
        '
        Me.Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Termino.Location = New System.Drawing.Point(1168, 55)
        Me.Txt_Dt_Termino.MaxLength = 255
        Me.Txt_Dt_Termino.Name = "Txt_Dt_Termino"
        Me.Txt_Dt_Termino.ReadOnly = True
        Me.Txt_Dt_Termino.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Termino.TabIndex = 24
        Me.Txt_Dt_Termino.TabStop = False
        Me.Txt_Dt_Termino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Inicio
        '
        Me.Txt_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Inicio.Location = New System.Drawing.Point(1071, 55)
        Me.Txt_Dt_Inicio.MaxLength = 255
        Me.Txt_Dt_Inicio.Name = "Txt_Dt_Inicio"
        Me.Txt_Dt_Inicio.ReadOnly = True
        Me.Txt_Dt_Inicio.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Inicio.TabIndex = 22
        Me.Txt_Dt_Inicio.TabStop = False
        Me.Txt_Dt_Inicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Id_Pat
        '
        Me.Lbl_Id_Pat.AutoSize = True
        Me.Lbl_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Pat.Location = New System.Drawing.Point(290, 59)
        Me.Lbl_Id_Pat.Name = "Lbl_Id_Pat"
        Me.Lbl_Id_Pat.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Id_Pat.TabIndex = 16
        Me.Lbl_Id_Pat.Text = "Patrimônio:"
        Me.Lbl_Id_Pat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(524, 55)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 19
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(501, 55)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 18
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Txt_Id_Pat
        '
        Me.Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat.Location = New System.Drawing.Point(365, 55)
        Me.Txt_Id_Pat.MaxLength = 20
        Me.Txt_Id_Pat.Name = "Txt_Id_Pat"
        Me.Txt_Id_Pat.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat.TabIndex = 17
        Me.Txt_Id_Pat.Text = "0"
        Me.Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(552, 55)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(492, 23)
        Me.Txt_Ds_Pat.TabIndex = 20
        Me.Txt_Ds_Pat.TabStop = False
        '
        'Lbl_Dt_Fim
        '
        Me.Lbl_Dt_Fim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Fim.AutoSize = True
        Me.Lbl_Dt_Fim.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Fim.Location = New System.Drawing.Point(1143, 59)
        Me.Lbl_Dt_Fim.Name = "Lbl_Dt_Fim"
        Me.Lbl_Dt_Fim.Size = New System.Drawing.Size(25, 15)
        Me.Lbl_Dt_Fim.TabIndex = 23
        Me.Lbl_Dt_Fim.Text = "Até"
        Me.Lbl_Dt_Fim.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Os_Concluida_Aprovada
        '
        Me.Chk_Os_Concluida_Aprovada.AutoSize = True
        Me.Chk_Os_Concluida_Aprovada.Location = New System.Drawing.Point(365, 5)
        Me.Chk_Os_Concluida_Aprovada.Name = "Chk_Os_Concluida_Aprovada"
        Me.Chk_Os_Concluida_Aprovada.Size = New System.Drawing.Size(167, 19)
        Me.Chk_Os_Concluida_Aprovada.TabIndex = 4
        Me.Chk_Os_Concluida_Aprovada.TabStop = False
        Me.Chk_Os_Concluida_Aprovada.Text = "Concluída com Aprovação"
        Me.Chk_Os_Concluida_Aprovada.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Chk_Os_Concluida_Aprovada.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Eq_Medidor
        '
        Me.Txt_Sg_Eq_Medidor.Enabled = False
        Me.Txt_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Eq_Medidor.Location = New System.Drawing.Point(102, 55)
        Me.Txt_Sg_Eq_Medidor.MaxLength = 50
        Me.Txt_Sg_Eq_Medidor.Name = "Txt_Sg_Eq_Medidor"
        Me.Txt_Sg_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Eq_Medidor.Size = New System.Drawing.Size(146, 23)
        Me.Txt_Sg_Eq_Medidor.TabIndex = 15
        '
        'Txt_Id_Saida_Almox
        '
        Me.Txt_Id_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Saida_Almox.Enabled = False
        Me.Txt_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Saida_Almox.Location = New System.Drawing.Point(1100, 12)
        Me.Txt_Id_Saida_Almox.MaxLength = 50
        Me.Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Me.Txt_Id_Saida_Almox.ReadOnly = True
        Me.Txt_Id_Saida_Almox.Size = New System.Drawing.Size(34, 23)
        Me.Txt_Id_Saida_Almox.TabIndex = 20
        Me.Txt_Id_Saida_Almox.TabStop = False
        Me.Txt_Id_Saida_Almox.Visible = False
        '
        'Txt_Ds_Saida_Almox
        '
        Me.Txt_Ds_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Saida_Almox.Enabled = False
        Me.Txt_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Saida_Almox.Location = New System.Drawing.Point(1134, 12)
        Me.Txt_Ds_Saida_Almox.MaxLength = 50
        Me.Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Me.Txt_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Ds_Saida_Almox.Size = New System.Drawing.Size(34, 23)
        Me.Txt_Ds_Saida_Almox.TabIndex = 21
        Me.Txt_Ds_Saida_Almox.TabStop = False
        Me.Txt_Ds_Saida_Almox.Visible = False
        '
        'Sts_Barra_Progresso
        '
        Me.Sts_Barra_Progresso.Location = New System.Drawing.Point(0, 497)
        Me.Sts_Barra_Progresso.Name = "Sts_Barra_Progresso"
        Me.Sts_Barra_Progresso.Size = New System.Drawing.Size(1252, 22)
        Me.Sts_Barra_Progresso.TabIndex = 3
        Me.Sts_Barra_Progresso.Text = "StatusStrip1"
        '
        'Frm_Cadastro_Clientes_Pendentes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1252, 519)
        Me.Controls.Add(Me.Txt_Ds_Saida_Almox)
        Me.Controls.Add(Me.Txt_Id_Saida_Almox)
        Me.Controls.Add(Me.Pnl_Clientes_Pendentes)
        Me.Controls.Add(Me.Pnl_Filtros)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Sts_Barra_Progresso)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Clientes_Pendentes"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Clientes Pendentes"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Pnl_Clientes_Pendentes.ResumeLayout(False)
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Desativacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Desativacao.PerformLayout()
        CType(Me.Dwg_Clientes_Pendentes_Desativacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Clientes_Pendentes_Desativacao.ResumeLayout(False)
        Me.Sts_Clientes_Pendentes_Desativacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Medidores.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Medidores.PerformLayout()
        CType(Me.Dwg_Clientes_Medidores_Pendentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Clientes_Medidores_Pendentes.ResumeLayout(False)
        Me.Sts_Clientes_Medidores_Pendentes.PerformLayout()
        Me.Tcl_Dados_Tpg_Ramal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Ramal.PerformLayout()
        Me.Sts_Clientes_Ramal_Pendentes.ResumeLayout(False)
        Me.Sts_Clientes_Ramal_Pendentes.PerformLayout()
        CType(Me.Dwg_Clientes_Ramal_Pendentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Troca.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Troca.PerformLayout()
        CType(Me.Dwg_Clientes_Pendentes_Troca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Clientes_Pendentes_Troca.ResumeLayout(False)
        Me.Sts_Clientes_Pendentes_Troca.PerformLayout()
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        CType(Me.Dwg_Clientes_Pendentes_Outros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Clientes_Pendentes_Outros.ResumeLayout(False)
        Me.Sts_Clientes_Pendentes_Outros.PerformLayout()
        Me.Tcl_Dados_Tpg_Ligacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Ligacao.PerformLayout()
        CType(Me.Dwg_Clientes_Pendentes_Ligacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Clientes_Pendentes_Ligacao.ResumeLayout(False)
        Me.Sts_Clientes_Pendentes_Ligacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Clientes.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Clientes.PerformLayout()
        CType(Me.Dwg_Clientes_Pendentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sts_Clientes_Pendentes.ResumeLayout(False)
        Me.Sts_Clientes_Pendentes.PerformLayout()
        Me.Pnl_Filter_Zlcs.ResumeLayout(False)
        Me.Pnl_Filter_Zlcs.PerformLayout()
        Me.Pnl_Filtros.ResumeLayout(False)
        Me.Pnl_Filtros.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
