Partial Class Frm_Movimento_Controle_Dmv
    Inherits System.Windows.Forms.Form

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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Txt_Id_Tipo_Estorno_Dmv = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Estorno_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Estorno_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Pat = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Pat = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Consumidor = New System.Windows.Forms.Button()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Exportar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Estornar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Ponto_Notavel = New System.Windows.Forms.TabPage()
        Me.Dwg_Ponto_Notavel_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao = New System.Windows.Forms.TabPage()
        Me.Dwg_Segmento_Media_Tensao_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao = New System.Windows.Forms.TabPage()
        Me.Dwg_Segmento_Baixa_Tensao_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Ramal_Ligacao = New System.Windows.Forms.TabPage()
        Me.Dwg_Ramal_Ligacao_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Un_Consumidor = New System.Windows.Forms.TabPage()
        Me.Dwg_Un_Consumidor_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Eq_Medidor = New System.Windows.Forms.TabPage()
        Me.Dwg_Eq_Medidor_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Eq_Transformador = New System.Windows.Forms.TabPage()
        Me.Dwg_Eq_Transformador_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Eq_Seccionador = New System.Windows.Forms.TabPage()
        Me.Dwg_Eq_Seccionador_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Eq_Regulador = New System.Windows.Forms.TabPage()
        Me.Dwg_Eq_Regulador_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo = New System.Windows.Forms.TabPage()
        Me.Dwg_Eq_Compensador_Reativo_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Conjunto_Medicao = New System.Windows.Forms.TabPage()
        Me.Dwg_Conjunto_Medicao_Dmv = New System.Windows.Forms.DataGridView()
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label()
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Inicio = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Termino = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox()
        Me.Pnl_Filter = New System.Windows.Forms.Panel()
        Me.Gbx_Un_Consumidor = New System.Windows.Forms.GroupBox()
        Me.Txt_Conta = New System.Windows.Forms.TextBox()
        Me.Txt_Livro = New System.Windows.Forms.TextBox()
        Me.Txt_Zona = New System.Windows.Forms.TextBox()
        Me.Lbl_Zona = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Consumidor = New System.Windows.Forms.Label()
        Me.Gbx_Periodo = New System.Windows.Forms.GroupBox()
        Me.Gbx_Material_Almox = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Pnl_Observation = New System.Windows.Forms.Panel()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Lbl_Tipo_Estorno_Dmv = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Estorno_Dmv = New System.Windows.Forms.TextBox()
        Me.Chk_All = New System.Windows.Forms.CheckBox()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Ponto_Notavel.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.SuspendLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.SuspendLayout()
        CType(Me.Dwg_Segmento_Baixa_Tensao_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.SuspendLayout()
        CType(Me.Dwg_Ramal_Ligacao_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Un_Consumidor.SuspendLayout()
        CType(Me.Dwg_Un_Consumidor_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Eq_Medidor.SuspendLayout()
        CType(Me.Dwg_Eq_Medidor_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Eq_Transformador.SuspendLayout()
        CType(Me.Dwg_Eq_Transformador_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Eq_Seccionador.SuspendLayout()
        CType(Me.Dwg_Eq_Seccionador_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Eq_Regulador.SuspendLayout()
        CType(Me.Dwg_Eq_Regulador_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.SuspendLayout()
        CType(Me.Dwg_Eq_Compensador_Reativo_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.SuspendLayout()
        CType(Me.Dwg_Conjunto_Medicao_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Pnl_Filter.SuspendLayout()
        Me.Gbx_Un_Consumidor.SuspendLayout()
        Me.Gbx_Periodo.SuspendLayout()
        Me.Gbx_Material_Almox.SuspendLayout()
        Me.Pnl_Observation.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        Me.Ttp_TextoAjuda.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Txt_Id_Tipo_Estorno_Dmv
        '
        Me.Txt_Id_Tipo_Estorno_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(51, 7)
        Me.Txt_Id_Tipo_Estorno_Dmv.MaxLength = 20
        Me.Txt_Id_Tipo_Estorno_Dmv.Name = "Txt_Id_Tipo_Estorno_Dmv"
        Me.Txt_Id_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Estorno_Dmv.TabIndex = 1
        Me.Txt_Id_Tipo_Estorno_Dmv.Text = "0"
        Me.Txt_Id_Tipo_Estorno_Dmv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Estorno_Dmv, "Digite o código do Ttpo do estorno ou tecle F3 para pesquisar")
        '
        'Txt_Id_Pat
        '
        Me.Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat.Location = New System.Drawing.Point(61, 16)
        Me.Txt_Id_Pat.MaxLength = 20
        Me.Txt_Id_Pat.Name = "Txt_Id_Pat"
        Me.Txt_Id_Pat.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat.TabIndex = 13
        Me.Txt_Id_Pat.Text = "0"
        Me.Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Pat, "Digite o código do patrimônio ou tecle F3 para pesquisar")
        '
        'Txt_Sequencia_Os
        '
        Me.Txt_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sequencia_Os.Location = New System.Drawing.Point(61, 16)
        Me.Txt_Sequencia_Os.MaxLength = 20
        Me.Txt_Sequencia_Os.Name = "Txt_Sequencia_Os"
        Me.Txt_Sequencia_Os.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Sequencia_Os.TabIndex = 1
        Me.Txt_Sequencia_Os.Text = "0"
        Me.Txt_Sequencia_Os.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sequencia_Os, "Digite o número da ordem de serviço")
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(51, 34)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.Size = New System.Drawing.Size(875, 38)
        Me.Txt_Observacao.TabIndex = 10
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Observacao, "Campo de observações, digitação livre")
        '
        'Btn_Reg_Ult_Tipo_Estorno_Dmv
        '
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(277, 7)
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv.Name = "Btn_Reg_Ult_Tipo_Estorno_Dmv"
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Estorno_Dmv, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Estorno_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Estorno_Dmv
        '
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(208, 7)
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv.Name = "Btn_Reg_Pri_Tipo_Estorno_Dmv"
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Estorno_Dmv, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Estorno_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Estorno_Dmv
        '
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(254, 7)
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv.Name = "Btn_Reg_Prox_Tipo_Estorno_Dmv"
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Estorno_Dmv, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Estorno_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Estorno_Dmv
        '
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(231, 7)
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv.Name = "Btn_Reg_Ant_Tipo_Estorno_Dmv"
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Estorno_Dmv, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Estorno_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Estorno_Dmv
        '
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(300, 7)
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.Name = "Btn_Cadastro_Tipo_Estorno_Dmv"
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Estorno_Dmv, "Cadastro")
        Me.Btn_Cadastro_Tipo_Estorno_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Estorno_Dmv
        '
        Me.Btn_Localiza_Tipo_Estorno_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Estorno_Dmv.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(185, 7)
        Me.Btn_Localiza_Tipo_Estorno_Dmv.Name = "Btn_Localiza_Tipo_Estorno_Dmv"
        Me.Btn_Localiza_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Estorno_Dmv.TabIndex = 2
        Me.Btn_Localiza_Tipo_Estorno_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Estorno_Dmv, "Localiza")
        Me.Btn_Localiza_Tipo_Estorno_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Pat
        '
        Me.Btn_Reg_Ult_Pat.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Pat.Location = New System.Drawing.Point(285, 16)
        Me.Btn_Reg_Ult_Pat.Name = "Btn_Reg_Ult_Pat"
        Me.Btn_Reg_Ult_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Pat.TabIndex = 19
        Me.Btn_Reg_Ult_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Pat, "Último Registro")
        Me.Btn_Reg_Ult_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Pat
        '
        Me.Btn_Reg_Pri_Pat.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Pat.Location = New System.Drawing.Point(216, 16)
        Me.Btn_Reg_Pri_Pat.Name = "Btn_Reg_Pri_Pat"
        Me.Btn_Reg_Pri_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Pat.TabIndex = 16
        Me.Btn_Reg_Pri_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Pat, "Primeiro Registro")
        Me.Btn_Reg_Pri_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(193, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 15
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pat, "Localiza")
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Pat
        '
        Me.Btn_Reg_Prox_Pat.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Pat.Location = New System.Drawing.Point(262, 16)
        Me.Btn_Reg_Prox_Pat.Name = "Btn_Reg_Prox_Pat"
        Me.Btn_Reg_Prox_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Pat.TabIndex = 18
        Me.Btn_Reg_Prox_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Pat, "Próximo Registro")
        Me.Btn_Reg_Prox_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(308, 16)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 20
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Pat, "Cadastro")
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Pat
        '
        Me.Btn_Reg_Ant_Pat.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Pat.Location = New System.Drawing.Point(239, 16)
        Me.Btn_Reg_Ant_Pat.Name = "Btn_Reg_Ant_Pat"
        Me.Btn_Reg_Ant_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Pat.TabIndex = 17
        Me.Btn_Reg_Ant_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Pat, "Registro Anterior")
        Me.Btn_Reg_Ant_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Material_Almox
        '
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(193, 16)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 2
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Consumidor
        '
        Me.Btn_Localiza_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Consumidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Consumidor.Location = New System.Drawing.Point(193, 16)
        Me.Btn_Localiza_Un_Consumidor.Name = "Btn_Localiza_Un_Consumidor"
        Me.Btn_Localiza_Un_Consumidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Consumidor.TabIndex = 2
        Me.Btn_Localiza_Un_Consumidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Consumidor, "Localiza")
        Me.Btn_Localiza_Un_Consumidor.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Filtrar, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Exportar, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Estornar, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo, Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(933, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Filtrar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.Image = My.Resources.Resources.filtro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.Name = "Tsp_Barra_Opcoes_Tsb_Filtrar"
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.Size = New System.Drawing.Size(41, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.Text = "Fi&ltrar"
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Filtrar.ToolTipText = "Filtrar (Alt + L ou F9)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ToolTipText = "Imprimir (Alt +I)"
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
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Estornar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.Image = My.Resources.Resources.Back_Red32x32
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.Name = "Tsp_Barra_Opcoes_Tsb_Estornar"
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.Size = New System.Drawing.Size(54, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.Text = "&Estornar"
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Estornar.ToolTipText = "Estornar (Alt + E)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ToolTipText = "Fechar (Alt + F)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.Size = New System.Drawing.Size(44, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.Text = "Lau&do"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo.ToolTipText = "Laudo (Alt + D)"
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.Size = New System.Drawing.Size(59, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.Text = "Lis&tagem"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem.ToolTipText = "Listagem (Alt + T)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Validar_Laudos
        '
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.Image = My.Resources.Resources.page_edit32x32
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.Name = "Tsp_Barra_Opcoes_Tsb_Validar_Laudos"
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.Text = "&Validar"
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Validar_Laudos.ToolTipText = "Listagem (Alt + T)"
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 539)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(933, 22)
        Me.Sts_Barra_Situacao.TabIndex = 4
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
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Ponto_Notavel)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Segmento_Media_Tensao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Ramal_Ligacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Un_Consumidor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Eq_Medidor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Eq_Transformador)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Eq_Seccionador)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Eq_Regulador)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Conjunto_Medicao)
        Me.Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados.Location = New System.Drawing.Point(0, 244)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(933, 218)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Ponto_Notavel
        '
        Me.Tcl_Dados_Tpg_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Ponto_Notavel.Controls.Add(Me.Dwg_Ponto_Notavel_Dmv)
        Me.Tcl_Dados_Tpg_Ponto_Notavel.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Ponto_Notavel.Name = "Tcl_Dados_Tpg_Ponto_Notavel"
        Me.Tcl_Dados_Tpg_Ponto_Notavel.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Ponto_Notavel.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Ponto_Notavel.TabIndex = 0
        Me.Tcl_Dados_Tpg_Ponto_Notavel.Text = "Ponto Notável"
        '
        'Dwg_Ponto_Notavel_Dmv
        '
        Me.Dwg_Ponto_Notavel_Dmv.AllowUserToAddRows = False
        Me.Dwg_Ponto_Notavel_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Ponto_Notavel_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Ponto_Notavel_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Ponto_Notavel_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dwg_Ponto_Notavel_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ponto_Notavel_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Ponto_Notavel_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dwg_Ponto_Notavel_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Ponto_Notavel_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Ponto_Notavel_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Ponto_Notavel_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ponto_Notavel_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Ponto_Notavel_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Ponto_Notavel_Dmv.Name = "Dwg_Ponto_Notavel_Dmv"
        Me.Dwg_Ponto_Notavel_Dmv.ReadOnly = True
        Me.Dwg_Ponto_Notavel_Dmv.RowHeadersVisible = False
        Me.Dwg_Ponto_Notavel_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Ponto_Notavel_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Ponto_Notavel_Dmv.ShowCellToolTips = False
        Me.Dwg_Ponto_Notavel_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Ponto_Notavel_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Segmento_Media_Tensao
        '
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.Controls.Add(Me.Dwg_Segmento_Media_Tensao_Dmv)
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.Name = "Tcl_Dados_Tpg_Segmento_Media_Tensao"
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.TabIndex = 1
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.Text = "Seg.Média Tensão"
        '
        'Dwg_Segmento_Media_Tensao_Dmv
        '
        Me.Dwg_Segmento_Media_Tensao_Dmv.AllowUserToAddRows = False
        Me.Dwg_Segmento_Media_Tensao_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Segmento_Media_Tensao_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Media_Tensao_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Media_Tensao_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Dwg_Segmento_Media_Tensao_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Media_Tensao_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Media_Tensao_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dwg_Segmento_Media_Tensao_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Media_Tensao_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Media_Tensao_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Media_Tensao_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Media_Tensao_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Segmento_Media_Tensao_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Media_Tensao_Dmv.Name = "Dwg_Segmento_Media_Tensao_Dmv"
        Me.Dwg_Segmento_Media_Tensao_Dmv.ReadOnly = True
        Me.Dwg_Segmento_Media_Tensao_Dmv.RowHeadersVisible = False
        Me.Dwg_Segmento_Media_Tensao_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Media_Tensao_Dmv.ShowCellToolTips = False
        Me.Dwg_Segmento_Media_Tensao_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Segmento_Media_Tensao_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Segmento_Baixa_Tensao
        '
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.Controls.Add(Me.Dwg_Segmento_Baixa_Tensao_Dmv)
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.Name = "Tcl_Dados_Tpg_Segmento_Baixa_Tensao"
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.Text = "Seg.Baixa Tensão"
        '
        'Dwg_Segmento_Baixa_Tensao_Dmv
        '
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.AllowUserToAddRows = False
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.Name = "Dwg_Segmento_Baixa_Tensao_Dmv"
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.ReadOnly = True
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.RowHeadersVisible = False
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.ShowCellToolTips = False
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Segmento_Baixa_Tensao_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Ramal_Ligacao
        '
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.Controls.Add(Me.Dwg_Ramal_Ligacao_Dmv)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.Name = "Tcl_Dados_Tpg_Ramal_Ligacao"
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.TabIndex = 3
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.Text = "Ramal Lig."
        '
        'Dwg_Ramal_Ligacao_Dmv
        '
        Me.Dwg_Ramal_Ligacao_Dmv.AllowUserToAddRows = False
        Me.Dwg_Ramal_Ligacao_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Ramal_Ligacao_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Ramal_Ligacao_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Ramal_Ligacao_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Dwg_Ramal_Ligacao_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Ramal_Ligacao_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Ramal_Ligacao_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Dwg_Ramal_Ligacao_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Ramal_Ligacao_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Ramal_Ligacao_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Ramal_Ligacao_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Ramal_Ligacao_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Ramal_Ligacao_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Ramal_Ligacao_Dmv.Name = "Dwg_Ramal_Ligacao_Dmv"
        Me.Dwg_Ramal_Ligacao_Dmv.ReadOnly = True
        Me.Dwg_Ramal_Ligacao_Dmv.RowHeadersVisible = False
        Me.Dwg_Ramal_Ligacao_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Ramal_Ligacao_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Ramal_Ligacao_Dmv.ShowCellToolTips = False
        Me.Dwg_Ramal_Ligacao_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Ramal_Ligacao_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Un_Consumidor
        '
        Me.Tcl_Dados_Tpg_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Un_Consumidor.Controls.Add(Me.Dwg_Un_Consumidor_Dmv)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Name = "Tcl_Dados_Tpg_Un_Consumidor"
        Me.Tcl_Dados_Tpg_Un_Consumidor.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Un_Consumidor.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Un_Consumidor.TabIndex = 4
        Me.Tcl_Dados_Tpg_Un_Consumidor.Text = "Un.Consumidor"
        '
        'Dwg_Un_Consumidor_Dmv
        '
        Me.Dwg_Un_Consumidor_Dmv.AllowUserToAddRows = False
        Me.Dwg_Un_Consumidor_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Un_Consumidor_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Un_Consumidor_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Un_Consumidor_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Dwg_Un_Consumidor_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Consumidor_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Un_Consumidor_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Un_Consumidor_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Dwg_Un_Consumidor_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Un_Consumidor_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Un_Consumidor_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Un_Consumidor_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Un_Consumidor_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Un_Consumidor_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Un_Consumidor_Dmv.Name = "Dwg_Un_Consumidor_Dmv"
        Me.Dwg_Un_Consumidor_Dmv.ReadOnly = True
        Me.Dwg_Un_Consumidor_Dmv.RowHeadersVisible = False
        Me.Dwg_Un_Consumidor_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Un_Consumidor_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Un_Consumidor_Dmv.ShowCellToolTips = False
        Me.Dwg_Un_Consumidor_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Un_Consumidor_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Eq_Medidor
        '
        Me.Tcl_Dados_Tpg_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Eq_Medidor.Controls.Add(Me.Dwg_Eq_Medidor_Dmv)
        Me.Tcl_Dados_Tpg_Eq_Medidor.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Eq_Medidor.Name = "Tcl_Dados_Tpg_Eq_Medidor"
        Me.Tcl_Dados_Tpg_Eq_Medidor.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Eq_Medidor.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Eq_Medidor.TabIndex = 5
        Me.Tcl_Dados_Tpg_Eq_Medidor.Text = "Eq.Medidor"
        '
        'Dwg_Eq_Medidor_Dmv
        '
        Me.Dwg_Eq_Medidor_Dmv.AllowUserToAddRows = False
        Me.Dwg_Eq_Medidor_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Eq_Medidor_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Eq_Medidor_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Eq_Medidor_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Dwg_Eq_Medidor_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Medidor_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Eq_Medidor_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Eq_Medidor_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.Dwg_Eq_Medidor_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Eq_Medidor_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Eq_Medidor_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Eq_Medidor_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Medidor_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Eq_Medidor_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Eq_Medidor_Dmv.Name = "Dwg_Eq_Medidor_Dmv"
        Me.Dwg_Eq_Medidor_Dmv.ReadOnly = True
        Me.Dwg_Eq_Medidor_Dmv.RowHeadersVisible = False
        Me.Dwg_Eq_Medidor_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Eq_Medidor_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Eq_Medidor_Dmv.ShowCellToolTips = False
        Me.Dwg_Eq_Medidor_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Eq_Medidor_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Eq_Transformador
        '
        Me.Tcl_Dados_Tpg_Eq_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Eq_Transformador.Controls.Add(Me.Dwg_Eq_Transformador_Dmv)
        Me.Tcl_Dados_Tpg_Eq_Transformador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Eq_Transformador.Name = "Tcl_Dados_Tpg_Eq_Transformador"
        Me.Tcl_Dados_Tpg_Eq_Transformador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Eq_Transformador.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Eq_Transformador.TabIndex = 6
        Me.Tcl_Dados_Tpg_Eq_Transformador.Text = "Eq.Transformador"
        '
        'Dwg_Eq_Transformador_Dmv
        '
        Me.Dwg_Eq_Transformador_Dmv.AllowUserToAddRows = False
        Me.Dwg_Eq_Transformador_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Eq_Transformador_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Eq_Transformador_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Eq_Transformador_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Dwg_Eq_Transformador_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Transformador_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Eq_Transformador_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Eq_Transformador_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Dwg_Eq_Transformador_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Eq_Transformador_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Eq_Transformador_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Eq_Transformador_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Transformador_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Eq_Transformador_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Eq_Transformador_Dmv.Name = "Dwg_Eq_Transformador_Dmv"
        Me.Dwg_Eq_Transformador_Dmv.ReadOnly = True
        Me.Dwg_Eq_Transformador_Dmv.RowHeadersVisible = False
        Me.Dwg_Eq_Transformador_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Eq_Transformador_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Eq_Transformador_Dmv.ShowCellToolTips = False
        Me.Dwg_Eq_Transformador_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Eq_Transformador_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Eq_Seccionador
        '
        Me.Tcl_Dados_Tpg_Eq_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Eq_Seccionador.Controls.Add(Me.Dwg_Eq_Seccionador_Dmv)
        Me.Tcl_Dados_Tpg_Eq_Seccionador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Eq_Seccionador.Name = "Tcl_Dados_Tpg_Eq_Seccionador"
        Me.Tcl_Dados_Tpg_Eq_Seccionador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Eq_Seccionador.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Eq_Seccionador.TabIndex = 7
        Me.Tcl_Dados_Tpg_Eq_Seccionador.Text = "Eq.Seccionador"
        '
        'Dwg_Eq_Seccionador_Dmv
        '
        Me.Dwg_Eq_Seccionador_Dmv.AllowUserToAddRows = False
        Me.Dwg_Eq_Seccionador_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Eq_Seccionador_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Eq_Seccionador_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Eq_Seccionador_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.Dwg_Eq_Seccionador_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Seccionador_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Eq_Seccionador_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Eq_Seccionador_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.Dwg_Eq_Seccionador_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Eq_Seccionador_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Eq_Seccionador_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Eq_Seccionador_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Seccionador_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Eq_Seccionador_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Eq_Seccionador_Dmv.Name = "Dwg_Eq_Seccionador_Dmv"
        Me.Dwg_Eq_Seccionador_Dmv.ReadOnly = True
        Me.Dwg_Eq_Seccionador_Dmv.RowHeadersVisible = False
        Me.Dwg_Eq_Seccionador_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Eq_Seccionador_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Eq_Seccionador_Dmv.ShowCellToolTips = False
        Me.Dwg_Eq_Seccionador_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Eq_Seccionador_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Eq_Regulador
        '
        Me.Tcl_Dados_Tpg_Eq_Regulador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Eq_Regulador.Controls.Add(Me.Dwg_Eq_Regulador_Dmv)
        Me.Tcl_Dados_Tpg_Eq_Regulador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Eq_Regulador.Name = "Tcl_Dados_Tpg_Eq_Regulador"
        Me.Tcl_Dados_Tpg_Eq_Regulador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Eq_Regulador.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Eq_Regulador.TabIndex = 8
        Me.Tcl_Dados_Tpg_Eq_Regulador.Text = "Eq.Regulador"
        '
        'Dwg_Eq_Regulador_Dmv
        '
        Me.Dwg_Eq_Regulador_Dmv.AllowUserToAddRows = False
        Me.Dwg_Eq_Regulador_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Eq_Regulador_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Eq_Regulador_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Eq_Regulador_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.Dwg_Eq_Regulador_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Regulador_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Eq_Regulador_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Eq_Regulador_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.Dwg_Eq_Regulador_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Eq_Regulador_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Eq_Regulador_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Eq_Regulador_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Regulador_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Eq_Regulador_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Eq_Regulador_Dmv.Name = "Dwg_Eq_Regulador_Dmv"
        Me.Dwg_Eq_Regulador_Dmv.ReadOnly = True
        Me.Dwg_Eq_Regulador_Dmv.RowHeadersVisible = False
        Me.Dwg_Eq_Regulador_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Eq_Regulador_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Eq_Regulador_Dmv.ShowCellToolTips = False
        Me.Dwg_Eq_Regulador_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Eq_Regulador_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Eq_Compensador_Reativo
        '
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.Controls.Add(Me.Dwg_Eq_Compensador_Reativo_Dmv)
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.Name = "Tcl_Dados_Tpg_Eq_Compensador_Reativo"
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.TabIndex = 9
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.Text = "Eq.Comp.Reat."
        '
        'Dwg_Eq_Compensador_Reativo_Dmv
        '
        Me.Dwg_Eq_Compensador_Reativo_Dmv.AllowUserToAddRows = False
        Me.Dwg_Eq_Compensador_Reativo_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Eq_Compensador_Reativo_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Eq_Compensador_Reativo_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Eq_Compensador_Reativo_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.Dwg_Eq_Compensador_Reativo_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Compensador_Reativo_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Eq_Compensador_Reativo_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Eq_Compensador_Reativo_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Dwg_Eq_Compensador_Reativo_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Eq_Compensador_Reativo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Eq_Compensador_Reativo_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Eq_Compensador_Reativo_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Eq_Compensador_Reativo_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Eq_Compensador_Reativo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Eq_Compensador_Reativo_Dmv.Name = "Dwg_Eq_Compensador_Reativo_Dmv"
        Me.Dwg_Eq_Compensador_Reativo_Dmv.ReadOnly = True
        Me.Dwg_Eq_Compensador_Reativo_Dmv.RowHeadersVisible = False
        Me.Dwg_Eq_Compensador_Reativo_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Eq_Compensador_Reativo_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Eq_Compensador_Reativo_Dmv.ShowCellToolTips = False
        Me.Dwg_Eq_Compensador_Reativo_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Eq_Compensador_Reativo_Dmv.TabIndex = 0
        '
        'Tcl_Dados_Tpg_Conjunto_Medicao
        '
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.Controls.Add(Me.Dwg_Conjunto_Medicao_Dmv)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.Name = "Tcl_Dados_Tpg_Conjunto_Medicao"
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.Size = New System.Drawing.Size(925, 190)
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.TabIndex = 10
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.Text = "Conjunto Medição"
        '
        'Dwg_Conjunto_Medicao_Dmv
        '
        Me.Dwg_Conjunto_Medicao_Dmv.AllowUserToAddRows = False
        Me.Dwg_Conjunto_Medicao_Dmv.AllowUserToDeleteRows = False
        Me.Dwg_Conjunto_Medicao_Dmv.AllowUserToOrderColumns = True
        Me.Dwg_Conjunto_Medicao_Dmv.AllowUserToResizeRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Conjunto_Medicao_Dmv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.Dwg_Conjunto_Medicao_Dmv.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Conjunto_Medicao_Dmv.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Conjunto_Medicao_Dmv.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Conjunto_Medicao_Dmv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.Dwg_Conjunto_Medicao_Dmv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Conjunto_Medicao_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Conjunto_Medicao_Dmv.EnableHeadersVisualStyles = False
        Me.Dwg_Conjunto_Medicao_Dmv.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Conjunto_Medicao_Dmv.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Conjunto_Medicao_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Dwg_Conjunto_Medicao_Dmv.Name = "Dwg_Conjunto_Medicao_Dmv"
        Me.Dwg_Conjunto_Medicao_Dmv.ReadOnly = True
        Me.Dwg_Conjunto_Medicao_Dmv.RowHeadersVisible = False
        Me.Dwg_Conjunto_Medicao_Dmv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Conjunto_Medicao_Dmv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Conjunto_Medicao_Dmv.ShowCellToolTips = False
        Me.Dwg_Conjunto_Medicao_Dmv.Size = New System.Drawing.Size(919, 184)
        Me.Dwg_Conjunto_Medicao_Dmv.TabIndex = 1
        '
        'Lbl_Id_Pat
        '
        Me.Lbl_Id_Pat.AutoSize = True
        Me.Lbl_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Pat.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Pat.Name = "Lbl_Id_Pat"
        Me.Lbl_Id_Pat.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Pat.TabIndex = 12
        Me.Lbl_Id_Pat.Text = "Código:"
        Me.Lbl_Id_Pat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(335, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(409, 23)
        Me.Txt_Ds_Pat.TabIndex = 14
        Me.Txt_Ds_Pat.TabStop = False
        '
        'Dtp_Dt_Inicio
        '
        Me.Dtp_Dt_Inicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inicio.Location = New System.Drawing.Point(42, 17)
        Me.Dtp_Dt_Inicio.Name = "Dtp_Dt_Inicio"
        Me.Dtp_Dt_Inicio.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inicio.TabIndex = 1
        '
        'Dtp_Dt_Termino
        '
        Me.Dtp_Dt_Termino.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Termino.Location = New System.Drawing.Point(42, 41)
        Me.Dtp_Dt_Termino.Name = "Dtp_Dt_Termino"
        Me.Dtp_Dt_Termino.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Termino.TabIndex = 3
        '
        'Lbl_Dt_Inicio
        '
        Me.Lbl_Dt_Inicio.AutoSize = True
        Me.Lbl_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(6, 21)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(24, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 0
        Me.Lbl_Dt_Inicio.Text = "De:"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(6, 47)
        Me.Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Me.Lbl_Dt_Termino.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_Dt_Termino.TabIndex = 2
        Me.Lbl_Dt_Termino.Text = "Até:"
        Me.Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Os_Comercial
        '
        Me.Gbx_Os_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Lbl_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Class_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Os_Comercial)
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(171, 47)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(750, 44)
        Me.Gbx_Os_Comercial.TabIndex = 2
        Me.Gbx_Os_Comercial.TabStop = False
        Me.Gbx_Os_Comercial.Text = "O.S. - Comercial"
        '
        'Lbl_Sequencia_Os
        '
        Me.Lbl_Sequencia_Os.AutoSize = True
        Me.Lbl_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sequencia_Os.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Sequencia_Os.Name = "Lbl_Sequencia_Os"
        Me.Lbl_Sequencia_Os.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Sequencia_Os.TabIndex = 0
        Me.Lbl_Sequencia_Os.Text = "Código:"
        Me.Lbl_Sequencia_Os.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Class_Comercial
        '
        Me.Txt_Class_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Class_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(335, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(409, 23)
        Me.Txt_Class_Comercial.TabIndex = 4
        Me.Txt_Class_Comercial.TabStop = False
        '
        'Txt_Id_Sub_Os_Comercial
        '
        Me.Txt_Id_Sub_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(303, 16)
        Me.Txt_Id_Sub_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Sub_Os_Comercial.Name = "Txt_Id_Sub_Os_Comercial"
        Me.Txt_Id_Sub_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Sub_Os_Comercial.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Id_Sub_Os_Comercial.TabIndex = 3
        Me.Txt_Id_Sub_Os_Comercial.TabStop = False
        Me.Txt_Id_Sub_Os_Comercial.Text = "0"
        Me.Txt_Id_Sub_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Os_Comercial
        '
        Me.Txt_Id_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Os_Comercial.Location = New System.Drawing.Point(197, 16)
        Me.Txt_Id_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Me.Txt_Id_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Os_Comercial.Size = New System.Drawing.Size(100, 23)
        Me.Txt_Id_Os_Comercial.TabIndex = 2
        Me.Txt_Id_Os_Comercial.TabStop = False
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Pat
        '
        Me.Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Reg_Ult_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Reg_Pri_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Reg_Prox_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Reg_Ant_Pat)
        Me.Gbx_Pat.Location = New System.Drawing.Point(171, 3)
        Me.Gbx_Pat.Name = "Gbx_Pat"
        Me.Gbx_Pat.Size = New System.Drawing.Size(750, 44)
        Me.Gbx_Pat.TabIndex = 1
        Me.Gbx_Pat.TabStop = False
        Me.Gbx_Pat.Text = "Patrimônio"
        '
        'Pnl_Filter
        '
        Me.Pnl_Filter.Controls.Add(Me.Gbx_Un_Consumidor)
        Me.Pnl_Filter.Controls.Add(Me.Gbx_Periodo)
        Me.Pnl_Filter.Controls.Add(Me.Gbx_Pat)
        Me.Pnl_Filter.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Pnl_Filter.Controls.Add(Me.Gbx_Material_Almox)
        Me.Pnl_Filter.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Filter.Location = New System.Drawing.Point(0, 54)
        Me.Pnl_Filter.Name = "Pnl_Filter"
        Me.Pnl_Filter.Padding = New System.Windows.Forms.Padding(3)
        Me.Pnl_Filter.Size = New System.Drawing.Size(933, 190)
        Me.Pnl_Filter.TabIndex = 1
        '
        'Gbx_Un_Consumidor
        '
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Conta)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Livro)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Zona)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Zona)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Id_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Ds_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Btn_Localiza_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Location = New System.Drawing.Point(12, 138)
        Me.Gbx_Un_Consumidor.Name = "Gbx_Un_Consumidor"
        Me.Gbx_Un_Consumidor.Size = New System.Drawing.Size(909, 47)
        Me.Gbx_Un_Consumidor.TabIndex = 3
        Me.Gbx_Un_Consumidor.TabStop = False
        Me.Gbx_Un_Consumidor.Text = "Unidade Consumidor"
        '
        'Txt_Conta
        '
        Me.Txt_Conta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Conta.Location = New System.Drawing.Point(336, 16)
        Me.Txt_Conta.MaxLength = 6
        Me.Txt_Conta.Name = "Txt_Conta"
        Me.Txt_Conta.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Conta.TabIndex = 6
        Me.Txt_Conta.Text = "000000"
        Me.Txt_Conta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Livro
        '
        Me.Txt_Livro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Livro.Location = New System.Drawing.Point(296, 16)
        Me.Txt_Livro.MaxLength = 2
        Me.Txt_Livro.Name = "Txt_Livro"
        Me.Txt_Livro.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Livro.TabIndex = 5
        Me.Txt_Livro.Text = "00"
        Me.Txt_Livro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Zona
        '
        Me.Txt_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Zona.Location = New System.Drawing.Point(256, 16)
        Me.Txt_Zona.MaxLength = 3
        Me.Txt_Zona.Name = "Txt_Zona"
        Me.Txt_Zona.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Zona.TabIndex = 4
        Me.Txt_Zona.Text = "000"
        Me.Txt_Zona.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Zona
        '
        Me.Lbl_Zona.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Zona.AutoSize = True
        Me.Lbl_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Zona.Location = New System.Drawing.Point(219, 20)
        Me.Lbl_Zona.Name = "Lbl_Zona"
        Me.Lbl_Zona.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Zona.TabIndex = 3
        Me.Lbl_Zona.Text = "ZLC:"
        Me.Lbl_Zona.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Consumidor
        '
        Me.Txt_Id_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Consumidor.Location = New System.Drawing.Point(61, 16)
        Me.Txt_Id_Un_Consumidor.MaxLength = 20
        Me.Txt_Id_Un_Consumidor.Name = "Txt_Id_Un_Consumidor"
        Me.Txt_Id_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Consumidor.TabIndex = 1
        Me.Txt_Id_Un_Consumidor.Text = "0"
        Me.Txt_Id_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Un_Consumidor
        '
        Me.Txt_Ds_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Consumidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Consumidor.Location = New System.Drawing.Point(392, 16)
        Me.Txt_Ds_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Un_Consumidor.Name = "Txt_Ds_Un_Consumidor"
        Me.Txt_Ds_Un_Consumidor.ReadOnly = True
        Me.Txt_Ds_Un_Consumidor.Size = New System.Drawing.Size(511, 23)
        Me.Txt_Ds_Un_Consumidor.TabIndex = 7
        Me.Txt_Ds_Un_Consumidor.TabStop = False
        '
        'Lbl_Un_Consumidor
        '
        Me.Lbl_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Un_Consumidor.AutoSize = True
        Me.Lbl_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Un_Consumidor.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Un_Consumidor.Name = "Lbl_Un_Consumidor"
        Me.Lbl_Un_Consumidor.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Un_Consumidor.TabIndex = 0
        Me.Lbl_Un_Consumidor.Text = "Código:"
        Me.Lbl_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Periodo
        '
        Me.Gbx_Periodo.Controls.Add(Me.Chk_All)
        Me.Gbx_Periodo.Controls.Add(Me.Dtp_Dt_Inicio)
        Me.Gbx_Periodo.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Periodo.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Periodo.Controls.Add(Me.Dtp_Dt_Termino)
        Me.Gbx_Periodo.Location = New System.Drawing.Point(12, 3)
        Me.Gbx_Periodo.Name = "Gbx_Periodo"
        Me.Gbx_Periodo.Size = New System.Drawing.Size(153, 88)
        Me.Gbx_Periodo.TabIndex = 0
        Me.Gbx_Periodo.TabStop = False
        Me.Gbx_Periodo.Text = "Período"
        '
        'Gbx_Material_Almox
        '
        Me.Gbx_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Material_Almox.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Gbx_Material_Almox.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Gbx_Material_Almox.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Me.Gbx_Material_Almox.Controls.Add(Me.Lbl_Material_Almox)
        Me.Gbx_Material_Almox.Location = New System.Drawing.Point(12, 91)
        Me.Gbx_Material_Almox.Name = "Gbx_Material_Almox"
        Me.Gbx_Material_Almox.Size = New System.Drawing.Size(909, 47)
        Me.Gbx_Material_Almox.TabIndex = 2
        Me.Gbx_Material_Almox.TabStop = False
        Me.Gbx_Material_Almox.Text = "Código do Material Almoxarifado"
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(61, 16)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 1
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(222, 16)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.ReadOnly = True
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(681, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 3
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Material_Almox.TabIndex = 0
        Me.Lbl_Material_Almox.Text = "Código:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pnl_Observation
        '
        Me.Pnl_Observation.Controls.Add(Me.Lbl_Observacao)
        Me.Pnl_Observation.Controls.Add(Me.Txt_Observacao)
        Me.Pnl_Observation.Controls.Add(Me.Btn_Reg_Ult_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Btn_Reg_Pri_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Btn_Reg_Prox_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Btn_Reg_Ant_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Btn_Cadastro_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Lbl_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Txt_Ds_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Btn_Localiza_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Controls.Add(Me.Txt_Id_Tipo_Estorno_Dmv)
        Me.Pnl_Observation.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Observation.Location = New System.Drawing.Point(0, 462)
        Me.Pnl_Observation.Name = "Pnl_Observation"
        Me.Pnl_Observation.Size = New System.Drawing.Size(933, 77)
        Me.Pnl_Observation.TabIndex = 3
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(12, 38)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 9
        Me.Lbl_Observacao.Text = "Obs.:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Tipo_Estorno_Dmv
        '
        Me.Lbl_Tipo_Estorno_Dmv.AutoSize = True
        Me.Lbl_Tipo_Estorno_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(12, 11)
        Me.Lbl_Tipo_Estorno_Dmv.Name = "Lbl_Tipo_Estorno_Dmv"
        Me.Lbl_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Estorno_Dmv.TabIndex = 0
        Me.Lbl_Tipo_Estorno_Dmv.Text = "Tipo:"
        Me.Lbl_Tipo_Estorno_Dmv.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Estorno_Dmv
        '
        Me.Txt_Ds_Tipo_Estorno_Dmv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Estorno_Dmv.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Estorno_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Estorno_Dmv.Location = New System.Drawing.Point(326, 7)
        Me.Txt_Ds_Tipo_Estorno_Dmv.MaxLength = 255
        Me.Txt_Ds_Tipo_Estorno_Dmv.Name = "Txt_Ds_Tipo_Estorno_Dmv"
        Me.Txt_Ds_Tipo_Estorno_Dmv.ReadOnly = True
        Me.Txt_Ds_Tipo_Estorno_Dmv.Size = New System.Drawing.Size(600, 23)
        Me.Txt_Ds_Tipo_Estorno_Dmv.TabIndex = 8
        Me.Txt_Ds_Tipo_Estorno_Dmv.TabStop = False
        '
        'Chk_All
        '
        Me.Chk_All.AutoSize = True
        Me.Chk_All.Location = New System.Drawing.Point(42, 66)
        Me.Chk_All.Name = "Chk_All"
        Me.Chk_All.Size = New System.Drawing.Size(57, 19)
        Me.Chk_All.TabIndex = 4
        Me.Chk_All.Text = "Todos"
        Me.Chk_All.UseVisualStyleBackColor = True
        '
        'Frm_Movimento_Controle_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 561)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Pnl_Observation)
        Me.Controls.Add(Me.Pnl_Filter)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Movimento_Controle_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento Controle"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Ponto_Notavel.ResumeLayout(False)
        CType(Me.Dwg_Ponto_Notavel_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Segmento_Media_Tensao.ResumeLayout(False)
        CType(Me.Dwg_Segmento_Media_Tensao_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Segmento_Baixa_Tensao.ResumeLayout(False)
        CType(Me.Dwg_Segmento_Baixa_Tensao_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.ResumeLayout(False)
        CType(Me.Dwg_Ramal_Ligacao_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Un_Consumidor.ResumeLayout(False)
        CType(Me.Dwg_Un_Consumidor_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Eq_Medidor.ResumeLayout(False)
        CType(Me.Dwg_Eq_Medidor_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Eq_Transformador.ResumeLayout(False)
        CType(Me.Dwg_Eq_Transformador_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Eq_Seccionador.ResumeLayout(False)
        CType(Me.Dwg_Eq_Seccionador_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Eq_Regulador.ResumeLayout(False)
        CType(Me.Dwg_Eq_Regulador_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Eq_Compensador_Reativo.ResumeLayout(False)
        CType(Me.Dwg_Eq_Compensador_Reativo_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Conjunto_Medicao.ResumeLayout(False)
        CType(Me.Dwg_Conjunto_Medicao_Dmv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Pnl_Filter.ResumeLayout(False)
        Me.Gbx_Un_Consumidor.ResumeLayout(False)
        Me.Gbx_Un_Consumidor.PerformLayout()
        Me.Gbx_Periodo.ResumeLayout(False)
        Me.Gbx_Periodo.PerformLayout()
        Me.Gbx_Material_Almox.ResumeLayout(False)
        Me.Gbx_Material_Almox.PerformLayout()
        Me.Pnl_Observation.ResumeLayout(False)
        Me.Pnl_Observation.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
