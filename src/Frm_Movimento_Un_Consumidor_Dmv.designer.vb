Partial Class Frm_Movimento_Un_Consumidor_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Unc_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Unc_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outro_Laudo_RL = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outro_Laudo_EQ = New System.Windows.Forms.Button()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Un_Consumidor = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Padrao_Medicao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Movimento = New System.Windows.Forms.Label()
        Me.Lbl_Ds_Un_Consumidor = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Movimento = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Id_Un_Consumidor = New System.Windows.Forms.Label()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Gbx_Ramal_Ligacao = New System.Windows.Forms.GroupBox()
        Me.Lbl_Qtd_Uc = New System.Windows.Forms.Label()
        Me.Txt_Qtd_Uc = New System.Windows.Forms.TextBox()
        Me.Lbl_Laudo_Almox_RL = New System.Windows.Forms.Label()
        Me.Txt_Ds_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Chk_Desativa_Ramal_Ligacao = New System.Windows.Forms.CheckBox()
        Me.Txt_Sg_Ramal_Ligacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ramal_Ligacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Ramal_Ligacao = New System.Windows.Forms.Label()
        Me.Txt_Id_Ramal_Ligacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Ramal_Ligacao = New System.Windows.Forms.Label()
        Me.Gbx_Eq_Medidor = New System.Windows.Forms.GroupBox()
        Me.Lbl_Laudo_Almox_EQ = New System.Windows.Forms.Label()
        Me.Txt_Ds_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Chk_Desativa_Eq_Medidor = New System.Windows.Forms.CheckBox()
        Me.Txt_Sg_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Sg_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Gbx_Tipo_Unc_Movimento = New System.Windows.Forms.GroupBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Unc_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Unc_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Unc_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Unc_Movimento = New System.Windows.Forms.TextBox()
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Tcl_Dados_Tpg_Almoxarifado = New System.Windows.Forms.TabPage()
        Me.Gbx_Laudo_Almox_EQ = New System.Windows.Forms.GroupBox()
        Me.Dwg_Laudo_Det_Almox_EQ = New System.Windows.Forms.DataGridView()
        Me.Txt_Id_Ordem_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ = New System.Windows.Forms.Label()
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ = New System.Windows.Forms.Label()
        Me.Lbl_Ordem_Laudo_Almox_EQ = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ = New System.Windows.Forms.Label()
        Me.Txt_Data_Laudo_Almox_EQ = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Laudo_Almox_EQ = New System.Windows.Forms.Label()
        Me.Gbx_Laudo_Almox_RL = New System.Windows.Forms.GroupBox()
        Me.Dwg_Laudo_Det_Almox_RL = New System.Windows.Forms.DataGridView()
        Me.Txt_Id_Ordem_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL = New System.Windows.Forms.Label()
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL = New System.Windows.Forms.Label()
        Me.Lbl_Ordem_Laudo_Almox_RL = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Apontamento_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL = New System.Windows.Forms.Label()
        Me.Txt_Data_Laudo_Almox_RL = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Laudo_Almox_RL = New System.Windows.Forms.Label()
        Me.Gbx_EEq_Medidor_Extra = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Gbx_Ramal_Ligacao_Extra = New System.Windows.Forms.GroupBox()
        Me.Lbl_Vl_Total_Kg_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Kg_Fase = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Comprimento = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Comprimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Comprimento = New System.Windows.Forms.Label()
        Me.Txt_Vl_Comprimento = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fios = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fios = New System.Windows.Forms.Label()
        Me.Txt_Id_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Lbl_Segmento_Condutor = New System.Windows.Forms.Label()
        Me.Txt_Sg_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Laudo_Ramal_Ligacao = New System.Windows.Forms.TextBox()
        Me.Txt_Analise_Laudo_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Gbx_Laudo = New System.Windows.Forms.GroupBox()
        Me.Tlp_Parecer = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Parecer_Ramal_Ligacao = New System.Windows.Forms.TextBox()
        Me.Txt_Parecer_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Conta = New System.Windows.Forms.TextBox()
        Me.Txt_Livro = New System.Windows.Forms.TextBox()
        Me.Txt_Zona = New System.Windows.Forms.TextBox()
        Me.Lbl_Zona = New System.Windows.Forms.Label()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Un_Consumidor.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Ramal_Ligacao.SuspendLayout()
        Me.Gbx_Eq_Medidor.SuspendLayout()
        Me.Gbx_Tipo_Unc_Movimento.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Gbx_Laudo_Almox_EQ.SuspendLayout()
        CType(Me.Dwg_Laudo_Det_Almox_EQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Laudo_Almox_RL.SuspendLayout()
        CType(Me.Dwg_Laudo_Det_Almox_RL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_EEq_Medidor_Extra.SuspendLayout()
        Me.Gbx_Ramal_Ligacao_Extra.SuspendLayout()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Laudo.SuspendLayout()
        Me.Gbx_Laudo.SuspendLayout()
        Me.Tlp_Parecer.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Fechar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(939, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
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
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Unc_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento.Location = New System.Drawing.Point(278, 16)
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento.Name = "Btn_Reg_Ult_Tipo_Unc_Movimento"
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Unc_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Unc_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Unc_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento.Location = New System.Drawing.Point(209, 16)
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento.Name = "Btn_Reg_Pri_Tipo_Unc_Movimento"
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Unc_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Unc_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Unc_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento.Location = New System.Drawing.Point(255, 16)
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento.Name = "Btn_Reg_Prox_Tipo_Unc_Movimento"
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Unc_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Unc_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Unc_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento.Location = New System.Drawing.Point(232, 16)
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento.Name = "Btn_Reg_Ant_Tipo_Unc_Movimento"
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Unc_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Unc_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Unc_Movimento
        '
        Me.Btn_Cadastro_Tipo_Unc_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Unc_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Unc_Movimento.Location = New System.Drawing.Point(301, 16)
        Me.Btn_Cadastro_Tipo_Unc_Movimento.Name = "Btn_Cadastro_Tipo_Unc_Movimento"
        Me.Btn_Cadastro_Tipo_Unc_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Unc_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Unc_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Unc_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Unc_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Unc_Movimento
        '
        Me.Btn_Localiza_Tipo_Unc_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Unc_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Unc_Movimento.Location = New System.Drawing.Point(186, 16)
        Me.Btn_Localiza_Tipo_Unc_Movimento.Name = "Btn_Localiza_Tipo_Unc_Movimento"
        Me.Btn_Localiza_Tipo_Unc_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Unc_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Unc_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Unc_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Unc_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(232, 16)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 3
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Pat, "Cadastro")
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(209, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 2
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pat, "Localiza")
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outro_Laudo_RL
        '
        Me.Btn_Localiza_Outro_Laudo_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo_RL.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo_RL.Location = New System.Drawing.Point(209, 91)
        Me.Btn_Localiza_Outro_Laudo_RL.Name = "Btn_Localiza_Outro_Laudo_RL"
        Me.Btn_Localiza_Outro_Laudo_RL.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo_RL.TabIndex = 20
        Me.Btn_Localiza_Outro_Laudo_RL.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo_RL, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo_RL.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outro_Laudo_EQ
        '
        Me.Btn_Localiza_Outro_Laudo_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo_EQ.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo_EQ.Location = New System.Drawing.Point(209, 66)
        Me.Btn_Localiza_Outro_Laudo_EQ.Name = "Btn_Localiza_Outro_Laudo_EQ"
        Me.Btn_Localiza_Outro_Laudo_EQ.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo_EQ.TabIndex = 9
        Me.Btn_Localiza_Outro_Laudo_EQ.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo_EQ, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo_EQ.UseVisualStyleBackColor = True
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 646)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(939, 22)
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
        'Gbx_Un_Consumidor
        '
        Me.Gbx_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Conta)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Livro)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Zona)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Zona)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Sg_Tipo_Padrao_Medicao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Tipo_Padrao_Medicao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Ds_Tipo_Padrao_Medicao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Id_Tipo_Padrao_Medicao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Regiao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Id_Regiao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Ds_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Dt_Movimento)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Ds_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Id_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Dtp_Dt_Movimento)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Id_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Un_Consumidor.Name = "Gbx_Un_Consumidor"
        Me.Gbx_Un_Consumidor.Size = New System.Drawing.Size(909, 94)
        Me.Gbx_Un_Consumidor.TabIndex = 0
        Me.Gbx_Un_Consumidor.TabStop = False
        Me.Gbx_Un_Consumidor.Text = "Unidade Consumidora"
        '
        'Txt_Sg_Tipo_Padrao_Medicao
        '
        Me.Txt_Sg_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(421, 16)
        Me.Txt_Sg_Tipo_Padrao_Medicao.MaxLength = 2
        Me.Txt_Sg_Tipo_Padrao_Medicao.Name = "Txt_Sg_Tipo_Padrao_Medicao"
        Me.Txt_Sg_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Sg_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Padrao_Medicao.TabIndex = 12
        Me.Txt_Sg_Tipo_Padrao_Medicao.TabStop = False
        Me.Txt_Sg_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Padrao_Medicao
        '
        Me.Lbl_Tipo_Padrao_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Padrao_Medicao.AutoSize = True
        Me.Lbl_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(206, 20)
        Me.Lbl_Tipo_Padrao_Medicao.Name = "Lbl_Tipo_Padrao_Medicao"
        Me.Lbl_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Tipo_Padrao_Medicao.TabIndex = 10
        Me.Lbl_Tipo_Padrao_Medicao.Text = "Tipo Padrão:"
        Me.Lbl_Tipo_Padrao_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Padrao_Medicao
        '
        Me.Txt_Ds_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(470, 16)
        Me.Txt_Ds_Tipo_Padrao_Medicao.MaxLength = 255
        Me.Txt_Ds_Tipo_Padrao_Medicao.Name = "Txt_Ds_Tipo_Padrao_Medicao"
        Me.Txt_Ds_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Ds_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(252, 23)
        Me.Txt_Ds_Tipo_Padrao_Medicao.TabIndex = 13
        Me.Txt_Ds_Tipo_Padrao_Medicao.TabStop = False
        '
        'Txt_Id_Tipo_Padrao_Medicao
        '
        Me.Txt_Id_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(285, 16)
        Me.Txt_Id_Tipo_Padrao_Medicao.MaxLength = 20
        Me.Txt_Id_Tipo_Padrao_Medicao.Name = "Txt_Id_Tipo_Padrao_Medicao"
        Me.Txt_Id_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Id_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Padrao_Medicao.TabIndex = 11
        Me.Txt_Id_Tipo_Padrao_Medicao.TabStop = False
        Me.Txt_Id_Tipo_Padrao_Medicao.Text = "0"
        Me.Txt_Id_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(6, 70)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 6
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(73, 66)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.ReadOnly = True
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 7
        Me.Txt_Id_Regiao.TabStop = False
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(209, 66)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 8
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(248, 66)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(474, 23)
        Me.Txt_Ds_Regiao.TabIndex = 9
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Txt_Ds_Un_Consumidor
        '
        Me.Txt_Ds_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Consumidor.Location = New System.Drawing.Point(73, 41)
        Me.Txt_Ds_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Un_Consumidor.Name = "Txt_Ds_Un_Consumidor"
        Me.Txt_Ds_Un_Consumidor.ReadOnly = True
        Me.Txt_Ds_Un_Consumidor.Size = New System.Drawing.Size(830, 23)
        Me.Txt_Ds_Un_Consumidor.TabIndex = 5
        Me.Txt_Ds_Un_Consumidor.TabStop = False
        '
        'Lbl_Dt_Movimento
        '
        Me.Lbl_Dt_Movimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Movimento.AutoSize = True
        Me.Lbl_Dt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Movimento.Location = New System.Drawing.Point(728, 20)
        Me.Lbl_Dt_Movimento.Name = "Lbl_Dt_Movimento"
        Me.Lbl_Dt_Movimento.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Dt_Movimento.TabIndex = 2
        Me.Lbl_Dt_Movimento.Text = "Movimento:"
        Me.Lbl_Dt_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ds_Un_Consumidor
        '
        Me.Lbl_Ds_Un_Consumidor.AutoSize = True
        Me.Lbl_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Consumidor.Location = New System.Drawing.Point(6, 45)
        Me.Lbl_Ds_Un_Consumidor.Name = "Lbl_Ds_Un_Consumidor"
        Me.Lbl_Ds_Un_Consumidor.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Consumidor.TabIndex = 4
        Me.Lbl_Ds_Un_Consumidor.Text = "Descrição:"
        Me.Lbl_Ds_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Consumidor
        '
        Me.Txt_Id_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Consumidor.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Un_Consumidor.MaxLength = 20
        Me.Txt_Id_Un_Consumidor.Name = "Txt_Id_Un_Consumidor"
        Me.Txt_Id_Un_Consumidor.ReadOnly = True
        Me.Txt_Id_Un_Consumidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Consumidor.TabIndex = 1
        Me.Txt_Id_Un_Consumidor.TabStop = False
        Me.Txt_Id_Un_Consumidor.Text = "0"
        Me.Txt_Id_Un_Consumidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dtp_Dt_Movimento
        '
        Me.Dtp_Dt_Movimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Movimento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Movimento.Location = New System.Drawing.Point(808, 16)
        Me.Dtp_Dt_Movimento.Name = "Dtp_Dt_Movimento"
        Me.Dtp_Dt_Movimento.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Movimento.TabIndex = 3
        '
        'Lbl_Id_Un_Consumidor
        '
        Me.Lbl_Id_Un_Consumidor.AutoSize = True
        Me.Lbl_Id_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Consumidor.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Un_Consumidor.Name = "Lbl_Id_Un_Consumidor"
        Me.Lbl_Id_Un_Consumidor.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Consumidor.TabIndex = 0
        Me.Lbl_Id_Un_Consumidor.Text = "Código:"
        Me.Lbl_Id_Un_Consumidor.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 100)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(909, 44)
        Me.Gbx_Os_Comercial.TabIndex = 1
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
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(343, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(560, 23)
        Me.Txt_Class_Comercial.TabIndex = 4
        Me.Txt_Class_Comercial.TabStop = False
        '
        'Txt_Sequencia_Os
        '
        Me.Txt_Sequencia_Os.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sequencia_Os.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Sequencia_Os.MaxLength = 20
        Me.Txt_Sequencia_Os.Name = "Txt_Sequencia_Os"
        Me.Txt_Sequencia_Os.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Sequencia_Os.TabIndex = 1
        Me.Txt_Sequencia_Os.Text = "0"
        Me.Txt_Sequencia_Os.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Sub_Os_Comercial
        '
        Me.Txt_Id_Sub_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(309, 16)
        Me.Txt_Id_Sub_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Sub_Os_Comercial.Name = "Txt_Id_Sub_Os_Comercial"
        Me.Txt_Id_Sub_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Sub_Os_Comercial.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Id_Sub_Os_Comercial.TabIndex = 3
        Me.Txt_Id_Sub_Os_Comercial.Text = "0"
        Me.Txt_Id_Sub_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Os_Comercial
        '
        Me.Txt_Id_Os_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Os_Comercial.Location = New System.Drawing.Point(208, 16)
        Me.Txt_Id_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Me.Txt_Id_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Id_Os_Comercial.TabIndex = 2
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Ramal_Ligacao
        '
        Me.Gbx_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Lbl_Qtd_Uc)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Qtd_Uc)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Btn_Localiza_Outro_Laudo_RL)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Lbl_Laudo_Almox_RL)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Ds_Laudo_Almox_RL)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Id_Laudo_Almox_RL)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Chk_Desativa_Ramal_Ligacao)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Sg_Ramal_Ligacao)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Ds_Ramal_Ligacao)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Lbl_Ds_Ramal_Ligacao)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Txt_Id_Ramal_Ligacao)
        Me.Gbx_Ramal_Ligacao.Controls.Add(Me.Lbl_Id_Ramal_Ligacao)
        Me.Gbx_Ramal_Ligacao.Location = New System.Drawing.Point(6, 238)
        Me.Gbx_Ramal_Ligacao.Name = "Gbx_Ramal_Ligacao"
        Me.Gbx_Ramal_Ligacao.Size = New System.Drawing.Size(909, 120)
        Me.Gbx_Ramal_Ligacao.TabIndex = 3
        Me.Gbx_Ramal_Ligacao.TabStop = False
        Me.Gbx_Ramal_Ligacao.Text = "Ramal de Ligação"
        '
        'Lbl_Qtd_Uc
        '
        Me.Lbl_Qtd_Uc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qtd_Uc.AutoSize = True
        Me.Lbl_Qtd_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qtd_Uc.Location = New System.Drawing.Point(813, 45)
        Me.Lbl_Qtd_Uc.Name = "Lbl_Qtd_Uc"
        Me.Lbl_Qtd_Uc.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Qtd_Uc.TabIndex = 23
        Me.Lbl_Qtd_Uc.Text = "Qtd. U.C.:"
        Me.Lbl_Qtd_Uc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qtd_Uc
        '
        Me.Txt_Qtd_Uc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qtd_Uc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qtd_Uc.Location = New System.Drawing.Point(877, 41)
        Me.Txt_Qtd_Uc.MaxLength = 255
        Me.Txt_Qtd_Uc.Name = "Txt_Qtd_Uc"
        Me.Txt_Qtd_Uc.ReadOnly = True
        Me.Txt_Qtd_Uc.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Qtd_Uc.TabIndex = 22
        Me.Txt_Qtd_Uc.TabStop = False
        Me.Txt_Qtd_Uc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Laudo_Almox_RL
        '
        Me.Lbl_Laudo_Almox_RL.AutoSize = True
        Me.Lbl_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Laudo_Almox_RL.Location = New System.Drawing.Point(6, 95)
        Me.Lbl_Laudo_Almox_RL.Name = "Lbl_Laudo_Almox_RL"
        Me.Lbl_Laudo_Almox_RL.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo_Almox_RL.TabIndex = 18
        Me.Lbl_Laudo_Almox_RL.Text = "Laudo:"
        Me.Lbl_Laudo_Almox_RL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Laudo_Almox_RL
        '
        Me.Txt_Ds_Laudo_Almox_RL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox_RL.Location = New System.Drawing.Point(234, 91)
        Me.Txt_Ds_Laudo_Almox_RL.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox_RL.Name = "Txt_Ds_Laudo_Almox_RL"
        Me.Txt_Ds_Laudo_Almox_RL.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox_RL.Size = New System.Drawing.Size(669, 23)
        Me.Txt_Ds_Laudo_Almox_RL.TabIndex = 21
        Me.Txt_Ds_Laudo_Almox_RL.TabStop = False
        '
        'Txt_Id_Laudo_Almox_RL
        '
        Me.Txt_Id_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Laudo_Almox_RL.Location = New System.Drawing.Point(73, 91)
        Me.Txt_Id_Laudo_Almox_RL.MaxLength = 20
        Me.Txt_Id_Laudo_Almox_RL.Name = "Txt_Id_Laudo_Almox_RL"
        Me.Txt_Id_Laudo_Almox_RL.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Laudo_Almox_RL.TabIndex = 19
        Me.Txt_Id_Laudo_Almox_RL.Text = "0"
        Me.Txt_Id_Laudo_Almox_RL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(165, 66)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.ReadOnly = True
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(738, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 9
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(73, 66)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.ReadOnly = True
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(55, 23)
        Me.Txt_Id_Proprietario.TabIndex = 7
        Me.Txt_Id_Proprietario.TabStop = False
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(130, 66)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.ReadOnly = True
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 8
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Chk_Desativa_Ramal_Ligacao
        '
        Me.Chk_Desativa_Ramal_Ligacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa_Ramal_Ligacao.AutoSize = True
        Me.Chk_Desativa_Ramal_Ligacao.Location = New System.Drawing.Point(833, 18)
        Me.Chk_Desativa_Ramal_Ligacao.Name = "Chk_Desativa_Ramal_Ligacao"
        Me.Chk_Desativa_Ramal_Ligacao.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa_Ramal_Ligacao.TabIndex = 3
        Me.Chk_Desativa_Ramal_Ligacao.TabStop = False
        Me.Chk_Desativa_Ramal_Ligacao.Text = "Desativa"
        Me.Chk_Desativa_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Ramal_Ligacao
        '
        Me.Txt_Sg_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Ramal_Ligacao.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ramal_Ligacao.Location = New System.Drawing.Point(209, 16)
        Me.Txt_Sg_Ramal_Ligacao.MaxLength = 50
        Me.Txt_Sg_Ramal_Ligacao.Name = "Txt_Sg_Ramal_Ligacao"
        Me.Txt_Sg_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Sg_Ramal_Ligacao.Size = New System.Drawing.Size(618, 23)
        Me.Txt_Sg_Ramal_Ligacao.TabIndex = 2
        Me.Txt_Sg_Ramal_Ligacao.TabStop = False
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(8, 69)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Proprietario.TabIndex = 6
        Me.Lbl_Proprietario.Text = "Propriet.:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ramal_Ligacao
        '
        Me.Txt_Ds_Ramal_Ligacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Ramal_Ligacao.Location = New System.Drawing.Point(73, 41)
        Me.Txt_Ds_Ramal_Ligacao.MaxLength = 255
        Me.Txt_Ds_Ramal_Ligacao.Name = "Txt_Ds_Ramal_Ligacao"
        Me.Txt_Ds_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Ds_Ramal_Ligacao.Size = New System.Drawing.Size(734, 23)
        Me.Txt_Ds_Ramal_Ligacao.TabIndex = 5
        Me.Txt_Ds_Ramal_Ligacao.TabStop = False
        '
        'Lbl_Ds_Ramal_Ligacao
        '
        Me.Lbl_Ds_Ramal_Ligacao.AutoSize = True
        Me.Lbl_Ds_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Ramal_Ligacao.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Ramal_Ligacao.Name = "Lbl_Ds_Ramal_Ligacao"
        Me.Lbl_Ds_Ramal_Ligacao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Ramal_Ligacao.TabIndex = 4
        Me.Lbl_Ds_Ramal_Ligacao.Text = "Descrição:"
        Me.Lbl_Ds_Ramal_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Ramal_Ligacao
        '
        Me.Txt_Id_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ramal_Ligacao.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Ramal_Ligacao.MaxLength = 20
        Me.Txt_Id_Ramal_Ligacao.Name = "Txt_Id_Ramal_Ligacao"
        Me.Txt_Id_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Id_Ramal_Ligacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ramal_Ligacao.TabIndex = 1
        Me.Txt_Id_Ramal_Ligacao.TabStop = False
        Me.Txt_Id_Ramal_Ligacao.Text = "0"
        Me.Txt_Id_Ramal_Ligacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Ramal_Ligacao
        '
        Me.Lbl_Id_Ramal_Ligacao.AutoSize = True
        Me.Lbl_Id_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Ramal_Ligacao.Location = New System.Drawing.Point(6, 19)
        Me.Lbl_Id_Ramal_Ligacao.Name = "Lbl_Id_Ramal_Ligacao"
        Me.Lbl_Id_Ramal_Ligacao.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Ramal_Ligacao.TabIndex = 0
        Me.Lbl_Id_Ramal_Ligacao.Text = "Código:"
        Me.Lbl_Id_Ramal_Ligacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Eq_Medidor
        '
        Me.Gbx_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Btn_Localiza_Outro_Laudo_EQ)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Lbl_Laudo_Almox_EQ)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Txt_Ds_Laudo_Almox_EQ)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Txt_Id_Laudo_Almox_EQ)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Chk_Desativa_Eq_Medidor)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Txt_Sg_Eq_Medidor)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Lbl_Sg_Eq_Medidor)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Txt_Ds_Eq_Medidor)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Lbl_Ds_Eq_Medidor)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Txt_Id_Eq_Medidor)
        Me.Gbx_Eq_Medidor.Controls.Add(Me.Lbl_Id_Eq_Medidor)
        Me.Gbx_Eq_Medidor.Location = New System.Drawing.Point(6, 358)
        Me.Gbx_Eq_Medidor.Name = "Gbx_Eq_Medidor"
        Me.Gbx_Eq_Medidor.Size = New System.Drawing.Size(909, 95)
        Me.Gbx_Eq_Medidor.TabIndex = 4
        Me.Gbx_Eq_Medidor.TabStop = False
        Me.Gbx_Eq_Medidor.Text = "Equipamento Medidor"
        '
        'Lbl_Laudo_Almox_EQ
        '
        Me.Lbl_Laudo_Almox_EQ.AutoSize = True
        Me.Lbl_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Laudo_Almox_EQ.Location = New System.Drawing.Point(6, 70)
        Me.Lbl_Laudo_Almox_EQ.Name = "Lbl_Laudo_Almox_EQ"
        Me.Lbl_Laudo_Almox_EQ.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo_Almox_EQ.TabIndex = 7
        Me.Lbl_Laudo_Almox_EQ.Text = "Laudo:"
        Me.Lbl_Laudo_Almox_EQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Laudo_Almox_EQ
        '
        Me.Txt_Ds_Laudo_Almox_EQ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox_EQ.Location = New System.Drawing.Point(234, 66)
        Me.Txt_Ds_Laudo_Almox_EQ.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox_EQ.Name = "Txt_Ds_Laudo_Almox_EQ"
        Me.Txt_Ds_Laudo_Almox_EQ.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox_EQ.Size = New System.Drawing.Size(669, 23)
        Me.Txt_Ds_Laudo_Almox_EQ.TabIndex = 10
        Me.Txt_Ds_Laudo_Almox_EQ.TabStop = False
        '
        'Txt_Id_Laudo_Almox_EQ
        '
        Me.Txt_Id_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Laudo_Almox_EQ.Location = New System.Drawing.Point(73, 66)
        Me.Txt_Id_Laudo_Almox_EQ.MaxLength = 20
        Me.Txt_Id_Laudo_Almox_EQ.Name = "Txt_Id_Laudo_Almox_EQ"
        Me.Txt_Id_Laudo_Almox_EQ.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Laudo_Almox_EQ.TabIndex = 8
        Me.Txt_Id_Laudo_Almox_EQ.Text = "0"
        Me.Txt_Id_Laudo_Almox_EQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Desativa_Eq_Medidor
        '
        Me.Chk_Desativa_Eq_Medidor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa_Eq_Medidor.AutoSize = True
        Me.Chk_Desativa_Eq_Medidor.Location = New System.Drawing.Point(833, 18)
        Me.Chk_Desativa_Eq_Medidor.Name = "Chk_Desativa_Eq_Medidor"
        Me.Chk_Desativa_Eq_Medidor.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa_Eq_Medidor.TabIndex = 4
        Me.Chk_Desativa_Eq_Medidor.TabStop = False
        Me.Chk_Desativa_Eq_Medidor.Text = "Desativa"
        Me.Chk_Desativa_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Eq_Medidor
        '
        Me.Txt_Sg_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Eq_Medidor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Eq_Medidor.Location = New System.Drawing.Point(269, 16)
        Me.Txt_Sg_Eq_Medidor.MaxLength = 50
        Me.Txt_Sg_Eq_Medidor.Name = "Txt_Sg_Eq_Medidor"
        Me.Txt_Sg_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Eq_Medidor.Size = New System.Drawing.Size(558, 23)
        Me.Txt_Sg_Eq_Medidor.TabIndex = 3
        Me.Txt_Sg_Eq_Medidor.TabStop = False
        '
        'Lbl_Sg_Eq_Medidor
        '
        Me.Lbl_Sg_Eq_Medidor.AutoSize = True
        Me.Lbl_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Eq_Medidor.Location = New System.Drawing.Point(209, 20)
        Me.Lbl_Sg_Eq_Medidor.Name = "Lbl_Sg_Eq_Medidor"
        Me.Lbl_Sg_Eq_Medidor.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Sg_Eq_Medidor.TabIndex = 2
        Me.Lbl_Sg_Eq_Medidor.Text = "Número:"
        Me.Lbl_Sg_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Eq_Medidor
        '
        Me.Txt_Ds_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Medidor.Location = New System.Drawing.Point(73, 41)
        Me.Txt_Ds_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Eq_Medidor.Name = "Txt_Ds_Eq_Medidor"
        Me.Txt_Ds_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Eq_Medidor.Size = New System.Drawing.Size(830, 23)
        Me.Txt_Ds_Eq_Medidor.TabIndex = 6
        Me.Txt_Ds_Eq_Medidor.TabStop = False
        '
        'Lbl_Ds_Eq_Medidor
        '
        Me.Lbl_Ds_Eq_Medidor.AutoSize = True
        Me.Lbl_Ds_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Medidor.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Eq_Medidor.Name = "Lbl_Ds_Eq_Medidor"
        Me.Lbl_Ds_Eq_Medidor.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Medidor.TabIndex = 5
        Me.Lbl_Ds_Eq_Medidor.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Eq_Medidor
        '
        Me.Txt_Id_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Medidor.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Eq_Medidor.Name = "Txt_Id_Eq_Medidor"
        Me.Txt_Id_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Medidor.TabIndex = 1
        Me.Txt_Id_Eq_Medidor.TabStop = False
        Me.Txt_Id_Eq_Medidor.Text = "0"
        Me.Txt_Id_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Eq_Medidor
        '
        Me.Lbl_Id_Eq_Medidor.AutoSize = True
        Me.Lbl_Id_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Medidor.Location = New System.Drawing.Point(6, 19)
        Me.Lbl_Id_Eq_Medidor.Name = "Lbl_Id_Eq_Medidor"
        Me.Lbl_Id_Eq_Medidor.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Medidor.TabIndex = 0
        Me.Lbl_Id_Eq_Medidor.Text = "Código:"
        Me.Lbl_Id_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Tipo_Unc_Movimento
        '
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Lbl_Observacao)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Txt_Observacao)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Btn_Cadastro_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Txt_Sg_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Lbl_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Txt_Ds_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Btn_Localiza_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Controls.Add(Me.Txt_Id_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Unc_Movimento.Location = New System.Drawing.Point(6, 453)
        Me.Gbx_Tipo_Unc_Movimento.Name = "Gbx_Tipo_Unc_Movimento"
        Me.Gbx_Tipo_Unc_Movimento.Size = New System.Drawing.Size(909, 103)
        Me.Gbx_Tipo_Unc_Movimento.TabIndex = 5
        Me.Gbx_Tipo_Unc_Movimento.TabStop = False
        Me.Gbx_Tipo_Unc_Movimento.Text = "Motivo"
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(13, 45)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 10
        Me.Lbl_Observacao.Text = "Obs.:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(52, 41)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.Size = New System.Drawing.Size(851, 56)
        Me.Txt_Observacao.TabIndex = 11
        '
        'Txt_Sg_Tipo_Unc_Movimento
        '
        Me.Txt_Sg_Tipo_Unc_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Unc_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Unc_Movimento.Location = New System.Drawing.Point(328, 16)
        Me.Txt_Sg_Tipo_Unc_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Unc_Movimento.Name = "Txt_Sg_Tipo_Unc_Movimento"
        Me.Txt_Sg_Tipo_Unc_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Unc_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Unc_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Unc_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Unc_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Unc_Movimento
        '
        Me.Lbl_Tipo_Unc_Movimento.AutoSize = True
        Me.Lbl_Tipo_Unc_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Unc_Movimento.Location = New System.Drawing.Point(13, 20)
        Me.Lbl_Tipo_Unc_Movimento.Name = "Lbl_Tipo_Unc_Movimento"
        Me.Lbl_Tipo_Unc_Movimento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Unc_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Unc_Movimento.Text = "Tipo:"
        Me.Lbl_Tipo_Unc_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Unc_Movimento
        '
        Me.Txt_Ds_Tipo_Unc_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Unc_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Unc_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Unc_Movimento.Location = New System.Drawing.Point(370, 16)
        Me.Txt_Ds_Tipo_Unc_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Unc_Movimento.Name = "Txt_Ds_Tipo_Unc_Movimento"
        Me.Txt_Ds_Tipo_Unc_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Unc_Movimento.Size = New System.Drawing.Size(533, 23)
        Me.Txt_Ds_Tipo_Unc_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Unc_Movimento.TabStop = False
        '
        'Txt_Id_Tipo_Unc_Movimento
        '
        Me.Txt_Id_Tipo_Unc_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Unc_Movimento.Location = New System.Drawing.Point(52, 16)
        Me.Txt_Id_Tipo_Unc_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Unc_Movimento.Name = "Txt_Id_Tipo_Unc_Movimento"
        Me.Txt_Id_Tipo_Unc_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Unc_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Unc_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Unc_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Pat
        '
        Me.Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Pat_Det)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat_Det)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Pat.Location = New System.Drawing.Point(6, 144)
        Me.Gbx_Pat.Name = "Gbx_Pat"
        Me.Gbx_Pat.Size = New System.Drawing.Size(909, 94)
        Me.Gbx_Pat.TabIndex = 2
        Me.Gbx_Pat.TabStop = False
        Me.Gbx_Pat.Text = "Patrimônio"
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(390, 66)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(513, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 18
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Pat_Det_Old
        '
        Me.Lbl_Pat_Det_Old.AutoSize = True
        Me.Lbl_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 70)
        Me.Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Me.Lbl_Pat_Det_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_Old.TabIndex = 14
        Me.Lbl_Pat_Det_Old.Text = "Vida:"
        Me.Lbl_Pat_Det_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_Old
        '
        Me.Txt_Id_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_Old.Location = New System.Drawing.Point(73, 66)
        Me.Txt_Id_Pat_Det_Old.MaxLength = 20
        Me.Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Me.Txt_Id_Pat_Det_Old.ReadOnly = True
        Me.Txt_Id_Pat_Det_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_Old.TabIndex = 15
        Me.Txt_Id_Pat_Det_Old.TabStop = False
        Me.Txt_Id_Pat_Det_Old.Text = "0"
        Me.Txt_Id_Pat_Det_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(209, 66)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 16
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(248, 66)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 17
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Location = New System.Drawing.Point(390, 41)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Size = New System.Drawing.Size(513, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.TabIndex = 13
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.TabStop = False
        '
        'Lbl_Pat_Det
        '
        Me.Lbl_Pat_Det.AutoSize = True
        Me.Lbl_Pat_Det.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det.Location = New System.Drawing.Point(6, 45)
        Me.Lbl_Pat_Det.Name = "Lbl_Pat_Det"
        Me.Lbl_Pat_Det.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det.TabIndex = 9
        Me.Lbl_Pat_Det.Text = "Vida:"
        Me.Lbl_Pat_Det.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det
        '
        Me.Txt_Id_Pat_Det.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det.Location = New System.Drawing.Point(73, 41)
        Me.Txt_Id_Pat_Det.MaxLength = 20
        Me.Txt_Id_Pat_Det.Name = "Txt_Id_Pat_Det"
        Me.Txt_Id_Pat_Det.ReadOnly = True
        Me.Txt_Id_Pat_Det.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det.TabIndex = 10
        Me.Txt_Id_Pat_Det.TabStop = False
        Me.Txt_Id_Pat_Det.Text = "0"
        Me.Txt_Id_Pat_Det.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Location = New System.Drawing.Point(209, 41)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.MaxLength = 2
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TabIndex = 11
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Location = New System.Drawing.Point(248, 41)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.TabIndex = 12
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.TabStop = False
        '
        'Txt_Dt_Termino
        '
        Me.Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Termino.Location = New System.Drawing.Point(831, 16)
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
        Me.Txt_Dt_Inicio.Location = New System.Drawing.Point(734, 16)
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
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(260, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(447, 23)
        Me.Txt_Ds_Pat.TabIndex = 4
        Me.Txt_Ds_Pat.TabStop = False
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(806, 20)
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
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(713, 20)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 5
        Me.Lbl_Dt_Inicio.Text = "De"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Almoxarifado)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Laudo)
        Me.Tcl_Dados.Location = New System.Drawing.Point(4, 57)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(932, 587)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Unc_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Ramal_Ligacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Eq_Medidor)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(924, 559)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Me.Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Laudo_Almox_EQ)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Laudo_Almox_RL)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_EEq_Medidor_Extra)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Ramal_Ligacao_Extra)
        Me.Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Me.Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(924, 559)
        Me.Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Me.Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Gbx_Laudo_Almox_EQ
        '
        Me.Gbx_Laudo_Almox_EQ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Laudo_Almox_EQ.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Dwg_Laudo_Det_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Txt_Id_Ordem_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Lbl_Sub_Ordem_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Lbl_Ordem_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Txt_Sub_Ordem_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Txt_Tipo_Ordem_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Txt_Ordem_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Txt_Data_Apontamento_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Lbl_Data_Apontamento_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Txt_Data_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.Controls.Add(Me.Lbl_Data_Laudo_Almox_EQ)
        Me.Gbx_Laudo_Almox_EQ.ForeColor = System.Drawing.Color.Red
        Me.Gbx_Laudo_Almox_EQ.Location = New System.Drawing.Point(7, 389)
        Me.Gbx_Laudo_Almox_EQ.Name = "Gbx_Laudo_Almox_EQ"
        Me.Gbx_Laudo_Almox_EQ.Size = New System.Drawing.Size(911, 163)
        Me.Gbx_Laudo_Almox_EQ.TabIndex = 3
        Me.Gbx_Laudo_Almox_EQ.TabStop = False
        Me.Gbx_Laudo_Almox_EQ.Text = "Laudo - Equipamento"
        '
        'Dwg_Laudo_Det_Almox_EQ
        '
        Me.Dwg_Laudo_Det_Almox_EQ.AllowUserToAddRows = False
        Me.Dwg_Laudo_Det_Almox_EQ.AllowUserToDeleteRows = False
        Me.Dwg_Laudo_Det_Almox_EQ.AllowUserToOrderColumns = True
        Me.Dwg_Laudo_Det_Almox_EQ.AllowUserToResizeRows = False
        Me.Dwg_Laudo_Det_Almox_EQ.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Laudo_Det_Almox_EQ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Laudo_Det_Almox_EQ.EnableHeadersVisualStyles = False
        Me.Dwg_Laudo_Det_Almox_EQ.Location = New System.Drawing.Point(7, 51)
        Me.Dwg_Laudo_Det_Almox_EQ.MultiSelect = False
        Me.Dwg_Laudo_Det_Almox_EQ.Name = "Dwg_Laudo_Det_Almox_EQ"
        Me.Dwg_Laudo_Det_Almox_EQ.ReadOnly = True
        Me.Dwg_Laudo_Det_Almox_EQ.RowHeadersVisible = False
        Me.Dwg_Laudo_Det_Almox_EQ.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Laudo_Det_Almox_EQ.ShowCellErrors = False
        Me.Dwg_Laudo_Det_Almox_EQ.ShowCellToolTips = False
        Me.Dwg_Laudo_Det_Almox_EQ.ShowEditingIcon = False
        Me.Dwg_Laudo_Det_Almox_EQ.ShowRowErrors = False
        Me.Dwg_Laudo_Det_Almox_EQ.Size = New System.Drawing.Size(896, 106)
        Me.Dwg_Laudo_Det_Almox_EQ.TabIndex = 11
        '
        'Txt_Id_Ordem_Laudo_Almox_EQ
        '
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.Location = New System.Drawing.Point(876, 22)
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.MaxLength = 20
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.Name = "Txt_Id_Ordem_Laudo_Almox_EQ"
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.ReadOnly = True
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.TabIndex = 10
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.TabStop = False
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.Text = "0"
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Laudo_Almox_EQ.Visible = False
        '
        'Lbl_Tipo_Ordem_Laudo_Almox_EQ
        '
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.AutoSize = True
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.Location = New System.Drawing.Point(677, 26)
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.Name = "Lbl_Tipo_Ordem_Laudo_Almox_EQ"
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.TabIndex = 8
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Laudo_Almox_EQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Laudo_Almox_EQ
        '
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.AutoSize = True
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.Location = New System.Drawing.Point(457, 26)
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.Name = "Lbl_Sub_Ordem_Laudo_Almox_EQ"
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.TabIndex = 6
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Laudo_Almox_EQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Laudo_Almox_EQ
        '
        Me.Lbl_Ordem_Laudo_Almox_EQ.AutoSize = True
        Me.Lbl_Ordem_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Laudo_Almox_EQ.Location = New System.Drawing.Point(262, 26)
        Me.Lbl_Ordem_Laudo_Almox_EQ.Name = "Lbl_Ordem_Laudo_Almox_EQ"
        Me.Lbl_Ordem_Laudo_Almox_EQ.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Laudo_Almox_EQ.TabIndex = 4
        Me.Lbl_Ordem_Laudo_Almox_EQ.Text = "Ordem:"
        Me.Lbl_Ordem_Laudo_Almox_EQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Laudo_Almox_EQ
        '
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.Location = New System.Drawing.Point(535, 22)
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.MaxLength = 255
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.Name = "Txt_Sub_Ordem_Laudo_Almox_EQ"
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.ReadOnly = True
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.TabIndex = 7
        Me.Txt_Sub_Ordem_Laudo_Almox_EQ.TabStop = False
        '
        'Txt_Tipo_Ordem_Laudo_Almox_EQ
        '
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.Location = New System.Drawing.Point(716, 22)
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.MaxLength = 255
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.Name = "Txt_Tipo_Ordem_Laudo_Almox_EQ"
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.ReadOnly = True
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.Size = New System.Drawing.Size(187, 23)
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.TabIndex = 9
        Me.Txt_Tipo_Ordem_Laudo_Almox_EQ.TabStop = False
        '
        'Txt_Ordem_Laudo_Almox_EQ
        '
        Me.Txt_Ordem_Laudo_Almox_EQ.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ordem_Laudo_Almox_EQ.Location = New System.Drawing.Point(315, 22)
        Me.Txt_Ordem_Laudo_Almox_EQ.MaxLength = 255
        Me.Txt_Ordem_Laudo_Almox_EQ.Name = "Txt_Ordem_Laudo_Almox_EQ"
        Me.Txt_Ordem_Laudo_Almox_EQ.ReadOnly = True
        Me.Txt_Ordem_Laudo_Almox_EQ.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Laudo_Almox_EQ.TabIndex = 5
        Me.Txt_Ordem_Laudo_Almox_EQ.TabStop = False
        '
        'Txt_Data_Apontamento_Laudo_Almox_EQ
        '
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.Location = New System.Drawing.Point(184, 22)
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.MaxLength = 255
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.Name = "Txt_Data_Apontamento_Laudo_Almox_EQ"
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.ReadOnly = True
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.TabIndex = 3
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.TabStop = False
        Me.Txt_Data_Apontamento_Laudo_Almox_EQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Apontamento_Laudo_Almox_EQ
        '
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.AutoSize = True
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.Location = New System.Drawing.Point(132, 26)
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.Name = "Lbl_Data_Apontamento_Laudo_Almox_EQ"
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.TabIndex = 2
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.Text = "Apont.:"
        Me.Lbl_Data_Apontamento_Laudo_Almox_EQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Laudo_Almox_EQ
        '
        Me.Txt_Data_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Laudo_Almox_EQ.Location = New System.Drawing.Point(54, 22)
        Me.Txt_Data_Laudo_Almox_EQ.MaxLength = 255
        Me.Txt_Data_Laudo_Almox_EQ.Name = "Txt_Data_Laudo_Almox_EQ"
        Me.Txt_Data_Laudo_Almox_EQ.ReadOnly = True
        Me.Txt_Data_Laudo_Almox_EQ.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Laudo_Almox_EQ.TabIndex = 1
        Me.Txt_Data_Laudo_Almox_EQ.TabStop = False
        Me.Txt_Data_Laudo_Almox_EQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Laudo_Almox_EQ
        '
        Me.Lbl_Data_Laudo_Almox_EQ.AutoSize = True
        Me.Lbl_Data_Laudo_Almox_EQ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Laudo_Almox_EQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Laudo_Almox_EQ.Location = New System.Drawing.Point(6, 26)
        Me.Lbl_Data_Laudo_Almox_EQ.Name = "Lbl_Data_Laudo_Almox_EQ"
        Me.Lbl_Data_Laudo_Almox_EQ.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Data_Laudo_Almox_EQ.TabIndex = 0
        Me.Lbl_Data_Laudo_Almox_EQ.Text = "Laudo:"
        Me.Lbl_Data_Laudo_Almox_EQ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Laudo_Almox_RL
        '
        Me.Gbx_Laudo_Almox_RL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Laudo_Almox_RL.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Dwg_Laudo_Det_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Txt_Id_Ordem_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Lbl_Tipo_Ordem_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Lbl_Sub_Ordem_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Lbl_Ordem_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Txt_Sub_Ordem_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Txt_Tipo_Ordem_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Txt_Ordem_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Txt_Data_Apontamento_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Lbl_Data_Apontamento_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Txt_Data_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.Controls.Add(Me.Lbl_Data_Laudo_Almox_RL)
        Me.Gbx_Laudo_Almox_RL.ForeColor = System.Drawing.Color.Red
        Me.Gbx_Laudo_Almox_RL.Location = New System.Drawing.Point(7, 116)
        Me.Gbx_Laudo_Almox_RL.Name = "Gbx_Laudo_Almox_RL"
        Me.Gbx_Laudo_Almox_RL.Size = New System.Drawing.Size(911, 163)
        Me.Gbx_Laudo_Almox_RL.TabIndex = 1
        Me.Gbx_Laudo_Almox_RL.TabStop = False
        Me.Gbx_Laudo_Almox_RL.Text = "Laudo - Condutor"
        '
        'Dwg_Laudo_Det_Almox_RL
        '
        Me.Dwg_Laudo_Det_Almox_RL.AllowUserToAddRows = False
        Me.Dwg_Laudo_Det_Almox_RL.AllowUserToDeleteRows = False
        Me.Dwg_Laudo_Det_Almox_RL.AllowUserToOrderColumns = True
        Me.Dwg_Laudo_Det_Almox_RL.AllowUserToResizeRows = False
        Me.Dwg_Laudo_Det_Almox_RL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Laudo_Det_Almox_RL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Laudo_Det_Almox_RL.EnableHeadersVisualStyles = False
        Me.Dwg_Laudo_Det_Almox_RL.Location = New System.Drawing.Point(7, 51)
        Me.Dwg_Laudo_Det_Almox_RL.MultiSelect = False
        Me.Dwg_Laudo_Det_Almox_RL.Name = "Dwg_Laudo_Det_Almox_RL"
        Me.Dwg_Laudo_Det_Almox_RL.ReadOnly = True
        Me.Dwg_Laudo_Det_Almox_RL.RowHeadersVisible = False
        Me.Dwg_Laudo_Det_Almox_RL.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Laudo_Det_Almox_RL.ShowCellErrors = False
        Me.Dwg_Laudo_Det_Almox_RL.ShowCellToolTips = False
        Me.Dwg_Laudo_Det_Almox_RL.ShowEditingIcon = False
        Me.Dwg_Laudo_Det_Almox_RL.ShowRowErrors = False
        Me.Dwg_Laudo_Det_Almox_RL.Size = New System.Drawing.Size(896, 106)
        Me.Dwg_Laudo_Det_Almox_RL.TabIndex = 11
        '
        'Txt_Id_Ordem_Laudo_Almox_RL
        '
        Me.Txt_Id_Ordem_Laudo_Almox_RL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Laudo_Almox_RL.Location = New System.Drawing.Point(876, 22)
        Me.Txt_Id_Ordem_Laudo_Almox_RL.MaxLength = 20
        Me.Txt_Id_Ordem_Laudo_Almox_RL.Name = "Txt_Id_Ordem_Laudo_Almox_RL"
        Me.Txt_Id_Ordem_Laudo_Almox_RL.ReadOnly = True
        Me.Txt_Id_Ordem_Laudo_Almox_RL.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Laudo_Almox_RL.TabIndex = 10
        Me.Txt_Id_Ordem_Laudo_Almox_RL.TabStop = False
        Me.Txt_Id_Ordem_Laudo_Almox_RL.Text = "0"
        Me.Txt_Id_Ordem_Laudo_Almox_RL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Laudo_Almox_RL.Visible = False
        '
        'Lbl_Tipo_Ordem_Laudo_Almox_RL
        '
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.AutoSize = True
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.Location = New System.Drawing.Point(677, 26)
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.Name = "Lbl_Tipo_Ordem_Laudo_Almox_RL"
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.TabIndex = 8
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Laudo_Almox_RL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Laudo_Almox_RL
        '
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.AutoSize = True
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.Location = New System.Drawing.Point(457, 26)
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.Name = "Lbl_Sub_Ordem_Laudo_Almox_RL"
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.TabIndex = 6
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Laudo_Almox_RL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Laudo_Almox_RL
        '
        Me.Lbl_Ordem_Laudo_Almox_RL.AutoSize = True
        Me.Lbl_Ordem_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Laudo_Almox_RL.Location = New System.Drawing.Point(262, 26)
        Me.Lbl_Ordem_Laudo_Almox_RL.Name = "Lbl_Ordem_Laudo_Almox_RL"
        Me.Lbl_Ordem_Laudo_Almox_RL.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Laudo_Almox_RL.TabIndex = 4
        Me.Lbl_Ordem_Laudo_Almox_RL.Text = "Ordem:"
        Me.Lbl_Ordem_Laudo_Almox_RL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Laudo_Almox_RL
        '
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.Location = New System.Drawing.Point(535, 22)
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.MaxLength = 255
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.Name = "Txt_Sub_Ordem_Laudo_Almox_RL"
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.ReadOnly = True
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.TabIndex = 7
        Me.Txt_Sub_Ordem_Laudo_Almox_RL.TabStop = False
        '
        'Txt_Tipo_Ordem_Laudo_Almox_RL
        '
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.Location = New System.Drawing.Point(716, 22)
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.MaxLength = 255
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.Name = "Txt_Tipo_Ordem_Laudo_Almox_RL"
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.ReadOnly = True
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.Size = New System.Drawing.Size(187, 23)
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.TabIndex = 9
        Me.Txt_Tipo_Ordem_Laudo_Almox_RL.TabStop = False
        '
        'Txt_Ordem_Laudo_Almox_RL
        '
        Me.Txt_Ordem_Laudo_Almox_RL.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ordem_Laudo_Almox_RL.Location = New System.Drawing.Point(315, 22)
        Me.Txt_Ordem_Laudo_Almox_RL.MaxLength = 255
        Me.Txt_Ordem_Laudo_Almox_RL.Name = "Txt_Ordem_Laudo_Almox_RL"
        Me.Txt_Ordem_Laudo_Almox_RL.ReadOnly = True
        Me.Txt_Ordem_Laudo_Almox_RL.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Laudo_Almox_RL.TabIndex = 5
        Me.Txt_Ordem_Laudo_Almox_RL.TabStop = False
        '
        'Txt_Data_Apontamento_Laudo_Almox_RL
        '
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.Location = New System.Drawing.Point(184, 22)
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.MaxLength = 255
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.Name = "Txt_Data_Apontamento_Laudo_Almox_RL"
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.ReadOnly = True
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.TabIndex = 3
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.TabStop = False
        Me.Txt_Data_Apontamento_Laudo_Almox_RL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Apontamento_Laudo_Almox_RL
        '
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.AutoSize = True
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.Location = New System.Drawing.Point(132, 26)
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.Name = "Lbl_Data_Apontamento_Laudo_Almox_RL"
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.TabIndex = 2
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.Text = "Apont.:"
        Me.Lbl_Data_Apontamento_Laudo_Almox_RL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Laudo_Almox_RL
        '
        Me.Txt_Data_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Laudo_Almox_RL.Location = New System.Drawing.Point(54, 22)
        Me.Txt_Data_Laudo_Almox_RL.MaxLength = 255
        Me.Txt_Data_Laudo_Almox_RL.Name = "Txt_Data_Laudo_Almox_RL"
        Me.Txt_Data_Laudo_Almox_RL.ReadOnly = True
        Me.Txt_Data_Laudo_Almox_RL.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Laudo_Almox_RL.TabIndex = 1
        Me.Txt_Data_Laudo_Almox_RL.TabStop = False
        Me.Txt_Data_Laudo_Almox_RL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Laudo_Almox_RL
        '
        Me.Lbl_Data_Laudo_Almox_RL.AutoSize = True
        Me.Lbl_Data_Laudo_Almox_RL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Laudo_Almox_RL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Laudo_Almox_RL.Location = New System.Drawing.Point(6, 26)
        Me.Lbl_Data_Laudo_Almox_RL.Name = "Lbl_Data_Laudo_Almox_RL"
        Me.Lbl_Data_Laudo_Almox_RL.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Data_Laudo_Almox_RL.TabIndex = 0
        Me.Lbl_Data_Laudo_Almox_RL.Text = "Laudo:"
        Me.Lbl_Data_Laudo_Almox_RL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_EEq_Medidor_Extra
        '
        Me.Gbx_EEq_Medidor_Extra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Sg_Tipo_Fases_Polos)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Lbl_Tipo_Fases_Polos)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Ds_Tipo_Fases_Polos)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Id_Tipo_Fases_Polos)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Sg_Grandeza_Medida_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Lbl_Grandeza_Medida_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Ds_Grandeza_Medida_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Id_Grandeza_Medida_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Lbl_Material_Almox)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Sg_Tipo_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Lbl_Tipo_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Ds_Tipo_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Controls.Add(Me.Txt_Id_Tipo_Eq_Medidor)
        Me.Gbx_EEq_Medidor_Extra.Location = New System.Drawing.Point(7, 279)
        Me.Gbx_EEq_Medidor_Extra.Name = "Gbx_EEq_Medidor_Extra"
        Me.Gbx_EEq_Medidor_Extra.Size = New System.Drawing.Size(911, 110)
        Me.Gbx_EEq_Medidor_Extra.TabIndex = 2
        Me.Gbx_EEq_Medidor_Extra.TabStop = False
        Me.Gbx_EEq_Medidor_Extra.Text = "Equipamento Medidor"
        '
        'Txt_Sg_Tipo_Fases_Polos
        '
        Me.Txt_Sg_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos.Enabled = False
        Me.Txt_Sg_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Sg_Tipo_Fases_Polos.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos.Name = "Txt_Sg_Tipo_Fases_Polos"
        Me.Txt_Sg_Tipo_Fases_Polos.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fases_Polos.TabIndex = 10
        Me.Txt_Sg_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Fases_Polos
        '
        Me.Lbl_Tipo_Fases_Polos.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Tipo_Fases_Polos.Name = "Lbl_Tipo_Fases_Polos"
        Me.Lbl_Tipo_Fases_Polos.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Tipo_Fases_Polos.TabIndex = 8
        Me.Lbl_Tipo_Fases_Polos.Text = "Polos:"
        Me.Lbl_Tipo_Fases_Polos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fases_Polos
        '
        Me.Txt_Ds_Tipo_Fases_Polos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos.Enabled = False
        Me.Txt_Ds_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos.Location = New System.Drawing.Point(225, 60)
        Me.Txt_Ds_Tipo_Fases_Polos.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos.Name = "Txt_Ds_Tipo_Fases_Polos"
        Me.Txt_Ds_Tipo_Fases_Polos.Size = New System.Drawing.Size(679, 23)
        Me.Txt_Ds_Tipo_Fases_Polos.TabIndex = 11
        Me.Txt_Ds_Tipo_Fases_Polos.TabStop = False
        '
        'Txt_Id_Tipo_Fases_Polos
        '
        Me.Txt_Id_Tipo_Fases_Polos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Tipo_Fases_Polos.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos.Name = "Txt_Id_Tipo_Fases_Polos"
        Me.Txt_Id_Tipo_Fases_Polos.ReadOnly = True
        Me.Txt_Id_Tipo_Fases_Polos.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos.TabIndex = 9
        Me.Txt_Id_Tipo_Fases_Polos.TabStop = False
        Me.Txt_Id_Tipo_Fases_Polos.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Grandeza_Medida_Eq_Medidor
        '
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Enabled = False
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.MaxLength = 2
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Name = "Txt_Sg_Grandeza_Medida_Eq_Medidor"
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.TabIndex = 6
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Grandeza_Medida_Eq_Medidor
        '
        Me.Lbl_Grandeza_Medida_Eq_Medidor.AutoSize = True
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Name = "Lbl_Grandeza_Medida_Eq_Medidor"
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(45, 15)
        Me.Lbl_Grandeza_Medida_Eq_Medidor.TabIndex = 4
        Me.Lbl_Grandeza_Medida_Eq_Medidor.Text = "Grand.:"
        Me.Lbl_Grandeza_Medida_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Grandeza_Medida_Eq_Medidor
        '
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Enabled = False
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(225, 38)
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Name = "Txt_Ds_Grandeza_Medida_Eq_Medidor"
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(679, 23)
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.TabIndex = 7
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Grandeza_Medida_Eq_Medidor
        '
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Name = "Txt_Id_Grandeza_Medida_Eq_Medidor"
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.TabIndex = 5
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.TabStop = False
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Text = "0"
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(6, 86)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Material_Almox.TabIndex = 12
        Me.Lbl_Material_Almox.Text = "Mat.:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Enabled = False
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(183, 82)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 14
        Me.Txt_Ds_Material_Almox.TabStop = False
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(54, 82)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.ReadOnly = True
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 13
        Me.Txt_Id_Material_Almox.TabStop = False
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Eq_Medidor
        '
        Me.Txt_Sg_Tipo_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Medidor.Enabled = False
        Me.Txt_Sg_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Medidor.Location = New System.Drawing.Point(183, 16)
        Me.Txt_Sg_Tipo_Eq_Medidor.MaxLength = 12
        Me.Txt_Sg_Tipo_Eq_Medidor.Name = "Txt_Sg_Tipo_Eq_Medidor"
        Me.Txt_Sg_Tipo_Eq_Medidor.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Eq_Medidor.TabIndex = 2
        Me.Txt_Sg_Tipo_Eq_Medidor.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Eq_Medidor
        '
        Me.Lbl_Tipo_Eq_Medidor.AutoSize = True
        Me.Lbl_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Medidor.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Eq_Medidor.Name = "Lbl_Tipo_Eq_Medidor"
        Me.Lbl_Tipo_Eq_Medidor.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Eq_Medidor.TabIndex = 0
        Me.Lbl_Tipo_Eq_Medidor.Text = "Tipo:"
        Me.Lbl_Tipo_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Eq_Medidor
        '
        Me.Txt_Ds_Tipo_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Medidor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Medidor.Enabled = False
        Me.Txt_Ds_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Medidor.Location = New System.Drawing.Point(283, 16)
        Me.Txt_Ds_Tipo_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Medidor.Name = "Txt_Ds_Tipo_Eq_Medidor"
        Me.Txt_Ds_Tipo_Eq_Medidor.Size = New System.Drawing.Size(621, 23)
        Me.Txt_Ds_Tipo_Eq_Medidor.TabIndex = 3
        Me.Txt_Ds_Tipo_Eq_Medidor.TabStop = False
        '
        'Txt_Id_Tipo_Eq_Medidor
        '
        Me.Txt_Id_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Medidor.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Id_Tipo_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Medidor.Name = "Txt_Id_Tipo_Eq_Medidor"
        Me.Txt_Id_Tipo_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Tipo_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Medidor.TabIndex = 1
        Me.Txt_Id_Tipo_Eq_Medidor.TabStop = False
        Me.Txt_Id_Tipo_Eq_Medidor.Text = "0"
        Me.Txt_Id_Tipo_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Ramal_Ligacao_Extra
        '
        Me.Gbx_Ramal_Ligacao_Extra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Vl_Total_Kg_Fase)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Vl_Total_Comprimento)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Vl_Total_Comprimento)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Vl_Comprimento)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Vl_Comprimento)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Qt_Fases)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Qt_Fios)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Qt_Fios)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Id_Segmento_Condutor)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Ds_Segmento_Condutor)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Segmento_Condutor)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Sg_Segmento_Condutor)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Material_Almox_Fase)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Ds_Material_Almox_Fase)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Id_Material_Almox_Fase)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Lbl_Material_Almox_Neutro)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro)
        Me.Gbx_Ramal_Ligacao_Extra.Controls.Add(Me.Txt_Id_Material_Almox_Neutro)
        Me.Gbx_Ramal_Ligacao_Extra.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Ramal_Ligacao_Extra.Name = "Gbx_Ramal_Ligacao_Extra"
        Me.Gbx_Ramal_Ligacao_Extra.Size = New System.Drawing.Size(911, 110)
        Me.Gbx_Ramal_Ligacao_Extra.TabIndex = 0
        Me.Gbx_Ramal_Ligacao_Extra.TabStop = False
        Me.Gbx_Ramal_Ligacao_Extra.Text = "Ramal de Ligação"
        '
        'Lbl_Vl_Total_Kg_Neutro
        '
        Me.Lbl_Vl_Total_Kg_Neutro.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(525, 20)
        Me.Lbl_Vl_Total_Kg_Neutro.Name = "Lbl_Vl_Total_Kg_Neutro"
        Me.Lbl_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Vl_Total_Kg_Neutro.TabIndex = 6
        Me.Lbl_Vl_Total_Kg_Neutro.Text = "Neutro(Kg):"
        Me.Lbl_Vl_Total_Kg_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Neutro
        '
        Me.Txt_Vl_Total_Kg_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro.Location = New System.Drawing.Point(594, 16)
        Me.Txt_Vl_Total_Kg_Neutro.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Neutro.Name = "Txt_Vl_Total_Kg_Neutro"
        Me.Txt_Vl_Total_Kg_Neutro.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Neutro.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Neutro.TabIndex = 7
        Me.Txt_Vl_Total_Kg_Neutro.TabStop = False
        Me.Txt_Vl_Total_Kg_Neutro.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Kg_Fase
        '
        Me.Lbl_Vl_Total_Kg_Fase.AutoSize = True
        Me.Lbl_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(349, 20)
        Me.Lbl_Vl_Total_Kg_Fase.Name = "Lbl_Vl_Total_Kg_Fase"
        Me.Lbl_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Vl_Total_Kg_Fase.TabIndex = 4
        Me.Lbl_Vl_Total_Kg_Fase.Text = "Fase(Kg):"
        Me.Lbl_Vl_Total_Kg_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Kg_Fase
        '
        Me.Txt_Vl_Total_Kg_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Fase.Location = New System.Drawing.Point(404, 16)
        Me.Txt_Vl_Total_Kg_Fase.MaxLength = 17
        Me.Txt_Vl_Total_Kg_Fase.Name = "Txt_Vl_Total_Kg_Fase"
        Me.Txt_Vl_Total_Kg_Fase.ReadOnly = True
        Me.Txt_Vl_Total_Kg_Fase.Size = New System.Drawing.Size(115, 23)
        Me.Txt_Vl_Total_Kg_Fase.TabIndex = 5
        Me.Txt_Vl_Total_Kg_Fase.TabStop = False
        Me.Txt_Vl_Total_Kg_Fase.Text = "0,00000"
        Me.Txt_Vl_Total_Kg_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Total_Comprimento
        '
        Me.Lbl_Vl_Total_Comprimento.AutoSize = True
        Me.Lbl_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Total_Comprimento.Location = New System.Drawing.Point(184, 20)
        Me.Lbl_Vl_Total_Comprimento.Name = "Lbl_Vl_Total_Comprimento"
        Me.Lbl_Vl_Total_Comprimento.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Vl_Total_Comprimento.TabIndex = 2
        Me.Lbl_Vl_Total_Comprimento.Text = "Total:"
        Me.Lbl_Vl_Total_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Total_Comprimento
        '
        Me.Txt_Vl_Total_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Total_Comprimento.Location = New System.Drawing.Point(219, 16)
        Me.Txt_Vl_Total_Comprimento.MaxLength = 17
        Me.Txt_Vl_Total_Comprimento.Name = "Txt_Vl_Total_Comprimento"
        Me.Txt_Vl_Total_Comprimento.ReadOnly = True
        Me.Txt_Vl_Total_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Total_Comprimento.TabIndex = 3
        Me.Txt_Vl_Total_Comprimento.TabStop = False
        Me.Txt_Vl_Total_Comprimento.Text = "0,00"
        Me.Txt_Vl_Total_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Comprimento
        '
        Me.Lbl_Vl_Comprimento.AutoSize = True
        Me.Lbl_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Comprimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Vl_Comprimento.Name = "Lbl_Vl_Comprimento"
        Me.Lbl_Vl_Comprimento.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Vl_Comprimento.TabIndex = 0
        Me.Lbl_Vl_Comprimento.Text = "Comp.:"
        Me.Lbl_Vl_Comprimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Comprimento
        '
        Me.Txt_Vl_Comprimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Comprimento.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Vl_Comprimento.MaxLength = 17
        Me.Txt_Vl_Comprimento.Name = "Txt_Vl_Comprimento"
        Me.Txt_Vl_Comprimento.ReadOnly = True
        Me.Txt_Vl_Comprimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Comprimento.TabIndex = 1
        Me.Txt_Vl_Comprimento.TabStop = False
        Me.Txt_Vl_Comprimento.Text = "0,00"
        Me.Txt_Vl_Comprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fases
        '
        Me.Txt_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(880, 16)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.ReadOnly = True
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fases.TabIndex = 11
        Me.Txt_Qt_Fases.TabStop = False
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(819, 20)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 10
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Qt_Fios
        '
        Me.Txt_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Qt_Fios.Location = New System.Drawing.Point(788, 16)
        Me.Txt_Qt_Fios.MaxLength = 1
        Me.Txt_Qt_Fios.Name = "Txt_Qt_Fios"
        Me.Txt_Qt_Fios.ReadOnly = True
        Me.Txt_Qt_Fios.Size = New System.Drawing.Size(25, 23)
        Me.Txt_Qt_Fios.TabIndex = 9
        Me.Txt_Qt_Fios.TabStop = False
        Me.Txt_Qt_Fios.Text = "0"
        Me.Txt_Qt_Fios.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qt_Fios
        '
        Me.Lbl_Qt_Fios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios.AutoSize = True
        Me.Lbl_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios.Location = New System.Drawing.Point(731, 20)
        Me.Lbl_Qt_Fios.Name = "Lbl_Qt_Fios"
        Me.Lbl_Qt_Fios.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios.TabIndex = 8
        Me.Lbl_Qt_Fios.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Segmento_Condutor
        '
        Me.Txt_Id_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Segmento_Condutor.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor.Name = "Txt_Id_Segmento_Condutor"
        Me.Txt_Id_Segmento_Condutor.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor.TabIndex = 13
        Me.Txt_Id_Segmento_Condutor.TabStop = False
        Me.Txt_Id_Segmento_Condutor.Text = "0"
        Me.Txt_Id_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Segmento_Condutor
        '
        Me.Txt_Ds_Segmento_Condutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor.Location = New System.Drawing.Point(404, 38)
        Me.Txt_Ds_Segmento_Condutor.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor.Name = "Txt_Ds_Segmento_Condutor"
        Me.Txt_Ds_Segmento_Condutor.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor.Size = New System.Drawing.Size(501, 23)
        Me.Txt_Ds_Segmento_Condutor.TabIndex = 15
        Me.Txt_Ds_Segmento_Condutor.TabStop = False
        '
        'Lbl_Segmento_Condutor
        '
        Me.Lbl_Segmento_Condutor.AutoSize = True
        Me.Lbl_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Segmento_Condutor.Name = "Lbl_Segmento_Condutor"
        Me.Lbl_Segmento_Condutor.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor.TabIndex = 12
        Me.Lbl_Segmento_Condutor.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Segmento_Condutor
        '
        Me.Txt_Sg_Segmento_Condutor.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Segmento_Condutor.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor.Name = "Txt_Sg_Segmento_Condutor"
        Me.Txt_Sg_Segmento_Condutor.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor.Size = New System.Drawing.Size(222, 23)
        Me.Txt_Sg_Segmento_Condutor.TabIndex = 14
        Me.Txt_Sg_Segmento_Condutor.TabStop = False
        Me.Txt_Sg_Segmento_Condutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Material_Almox_Fase
        '
        Me.Lbl_Material_Almox_Fase.AutoSize = True
        Me.Lbl_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Material_Almox_Fase.Name = "Lbl_Material_Almox_Fase"
        Me.Lbl_Material_Almox_Fase.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase.TabIndex = 16
        Me.Lbl_Material_Almox_Fase.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Fase
        '
        Me.Txt_Ds_Material_Almox_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Ds_Material_Almox_Fase.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase.Name = "Txt_Ds_Material_Almox_Fase"
        Me.Txt_Ds_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase.Size = New System.Drawing.Size(722, 23)
        Me.Txt_Ds_Material_Almox_Fase.TabIndex = 18
        Me.Txt_Ds_Material_Almox_Fase.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase
        '
        Me.Txt_Id_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Material_Almox_Fase.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase.Name = "Txt_Id_Material_Almox_Fase"
        Me.Txt_Id_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase.TabIndex = 17
        Me.Txt_Id_Material_Almox_Fase.TabStop = False
        Me.Txt_Id_Material_Almox_Fase.Text = "0"
        Me.Txt_Id_Material_Almox_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Neutro
        '
        Me.Lbl_Material_Almox_Neutro.AutoSize = True
        Me.Lbl_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro.Location = New System.Drawing.Point(6, 87)
        Me.Lbl_Material_Almox_Neutro.Name = "Lbl_Material_Almox_Neutro"
        Me.Lbl_Material_Almox_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro.TabIndex = 19
        Me.Lbl_Material_Almox_Neutro.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro
        '
        Me.Txt_Ds_Material_Almox_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro.Location = New System.Drawing.Point(183, 82)
        Me.Txt_Ds_Material_Almox_Neutro.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro.Name = "Txt_Ds_Material_Almox_Neutro"
        Me.Txt_Ds_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro.Size = New System.Drawing.Size(722, 23)
        Me.Txt_Ds_Material_Almox_Neutro.TabIndex = 21
        Me.Txt_Ds_Material_Almox_Neutro.TabStop = False
        '
        'Txt_Id_Material_Almox_Neutro
        '
        Me.Txt_Id_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro.Location = New System.Drawing.Point(54, 82)
        Me.Txt_Id_Material_Almox_Neutro.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro.Name = "Txt_Id_Material_Almox_Neutro"
        Me.Txt_Id_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro.TabIndex = 20
        Me.Txt_Id_Material_Almox_Neutro.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Validacao
        '
        Me.Tcl_Dados_Tpg_Validacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Validacao.Controls.Add(Me.Tlp_Validacao)
        Me.Tcl_Dados_Tpg_Validacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Validacao.Name = "Tcl_Dados_Tpg_Validacao"
        Me.Tcl_Dados_Tpg_Validacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Validacao.Size = New System.Drawing.Size(924, 559)
        Me.Tcl_Dados_Tpg_Validacao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Validacao.Text = "Validação"
        '
        'Tlp_Validacao
        '
        Me.Tlp_Validacao.ColumnCount = 1
        Me.Tlp_Validacao.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Laudo_Ramal_Ligacao, 0, 1)
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Laudo_Eq_Medidor, 0, 0)
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 2)
        Me.Tlp_Validacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Validacao.Name = "Tlp_Validacao"
        Me.Tlp_Validacao.RowCount = 3
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.Tlp_Validacao.Size = New System.Drawing.Size(918, 553)
        Me.Tlp_Validacao.TabIndex = 0
        '
        'Txt_Analise_Laudo_Ramal_Ligacao
        '
        Me.Txt_Analise_Laudo_Ramal_Ligacao.AcceptsReturn = True
        Me.Txt_Analise_Laudo_Ramal_Ligacao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo_Ramal_Ligacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo_Ramal_Ligacao.Location = New System.Drawing.Point(3, 196)
        Me.Txt_Analise_Laudo_Ramal_Ligacao.Multiline = True
        Me.Txt_Analise_Laudo_Ramal_Ligacao.Name = "Txt_Analise_Laudo_Ramal_Ligacao"
        Me.Txt_Analise_Laudo_Ramal_Ligacao.ReadOnly = True
        Me.Txt_Analise_Laudo_Ramal_Ligacao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo_Ramal_Ligacao.Size = New System.Drawing.Size(912, 187)
        Me.Txt_Analise_Laudo_Ramal_Ligacao.TabIndex = 1
        Me.Txt_Analise_Laudo_Ramal_Ligacao.TabStop = False
        '
        'Txt_Analise_Laudo_Eq_Medidor
        '
        Me.Txt_Analise_Laudo_Eq_Medidor.AcceptsReturn = True
        Me.Txt_Analise_Laudo_Eq_Medidor.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo_Eq_Medidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo_Eq_Medidor.Location = New System.Drawing.Point(3, 3)
        Me.Txt_Analise_Laudo_Eq_Medidor.Multiline = True
        Me.Txt_Analise_Laudo_Eq_Medidor.Name = "Txt_Analise_Laudo_Eq_Medidor"
        Me.Txt_Analise_Laudo_Eq_Medidor.ReadOnly = True
        Me.Txt_Analise_Laudo_Eq_Medidor.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo_Eq_Medidor.Size = New System.Drawing.Size(912, 187)
        Me.Txt_Analise_Laudo_Eq_Medidor.TabIndex = 0
        Me.Txt_Analise_Laudo_Eq_Medidor.TabStop = False
        '
        'Txt_Analise_Requisicao
        '
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 389)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(912, 161)
        Me.Txt_Analise_Requisicao.TabIndex = 2
        Me.Txt_Analise_Requisicao.TabStop = False
        '
        'Tcl_Dados_Tpg_Laudo
        '
        Me.Tcl_Dados_Tpg_Laudo.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Laudo.Controls.Add(Me.Gbx_Laudo)
        Me.Tcl_Dados_Tpg_Laudo.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Laudo.Name = "Tcl_Dados_Tpg_Laudo"
        Me.Tcl_Dados_Tpg_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Tcl_Dados_Tpg_Laudo.Size = New System.Drawing.Size(924, 559)
        Me.Tcl_Dados_Tpg_Laudo.TabIndex = 3
        Me.Tcl_Dados_Tpg_Laudo.Text = "Laudo Técnico"
        '
        'Gbx_Laudo
        '
        Me.Gbx_Laudo.Controls.Add(Me.Tlp_Parecer)
        Me.Gbx_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Laudo.Location = New System.Drawing.Point(6, 3)
        Me.Gbx_Laudo.Name = "Gbx_Laudo"
        Me.Gbx_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Gbx_Laudo.Size = New System.Drawing.Size(912, 553)
        Me.Gbx_Laudo.TabIndex = 0
        Me.Gbx_Laudo.TabStop = False
        Me.Gbx_Laudo.Text = "Parecer Técnico"
        '
        'Tlp_Parecer
        '
        Me.Tlp_Parecer.ColumnCount = 1
        Me.Tlp_Parecer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Parecer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.Tlp_Parecer.Controls.Add(Me.Txt_Parecer_Ramal_Ligacao, 0, 1)
        Me.Tlp_Parecer.Controls.Add(Me.Txt_Parecer_Eq_Medidor, 0, 0)
        Me.Tlp_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Parecer.Location = New System.Drawing.Point(6, 19)
        Me.Tlp_Parecer.Name = "Tlp_Parecer"
        Me.Tlp_Parecer.RowCount = 2
        Me.Tlp_Parecer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Parecer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Parecer.Size = New System.Drawing.Size(900, 531)
        Me.Tlp_Parecer.TabIndex = 0
        '
        'Txt_Parecer_Ramal_Ligacao
        '
        Me.Txt_Parecer_Ramal_Ligacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer_Ramal_Ligacao.Location = New System.Drawing.Point(3, 268)
        Me.Txt_Parecer_Ramal_Ligacao.MaxLength = 255
        Me.Txt_Parecer_Ramal_Ligacao.Multiline = True
        Me.Txt_Parecer_Ramal_Ligacao.Name = "Txt_Parecer_Ramal_Ligacao"
        Me.Txt_Parecer_Ramal_Ligacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer_Ramal_Ligacao.Size = New System.Drawing.Size(894, 260)
        Me.Txt_Parecer_Ramal_Ligacao.TabIndex = 1
        '
        'Txt_Parecer_Eq_Medidor
        '
        Me.Txt_Parecer_Eq_Medidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer_Eq_Medidor.Location = New System.Drawing.Point(3, 3)
        Me.Txt_Parecer_Eq_Medidor.MaxLength = 255
        Me.Txt_Parecer_Eq_Medidor.Multiline = True
        Me.Txt_Parecer_Eq_Medidor.Name = "Txt_Parecer_Eq_Medidor"
        Me.Txt_Parecer_Eq_Medidor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer_Eq_Medidor.Size = New System.Drawing.Size(894, 259)
        Me.Txt_Parecer_Eq_Medidor.TabIndex = 0
        '
        'Txt_Conta
        '
        Me.Txt_Conta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Conta.Location = New System.Drawing.Point(854, 67)
        Me.Txt_Conta.MaxLength = 6
        Me.Txt_Conta.Name = "Txt_Conta"
        Me.Txt_Conta.ReadOnly = True
        Me.Txt_Conta.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Conta.TabIndex = 17
        Me.Txt_Conta.TabStop = False
        Me.Txt_Conta.Text = "000000"
        Me.Txt_Conta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Livro
        '
        Me.Txt_Livro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Livro.Location = New System.Drawing.Point(812, 67)
        Me.Txt_Livro.MaxLength = 2
        Me.Txt_Livro.Name = "Txt_Livro"
        Me.Txt_Livro.ReadOnly = True
        Me.Txt_Livro.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Livro.TabIndex = 16
        Me.Txt_Livro.TabStop = False
        Me.Txt_Livro.Text = "00"
        Me.Txt_Livro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Zona
        '
        Me.Txt_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Zona.Location = New System.Drawing.Point(770, 67)
        Me.Txt_Zona.MaxLength = 3
        Me.Txt_Zona.Name = "Txt_Zona"
        Me.Txt_Zona.ReadOnly = True
        Me.Txt_Zona.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Zona.TabIndex = 15
        Me.Txt_Zona.TabStop = False
        Me.Txt_Zona.Text = "000"
        Me.Txt_Zona.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Zona
        '
        Me.Lbl_Zona.AutoSize = True
        Me.Lbl_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Zona.Location = New System.Drawing.Point(739, 71)
        Me.Lbl_Zona.Name = "Lbl_Zona"
        Me.Lbl_Zona.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Zona.TabIndex = 14
        Me.Lbl_Zona.Text = "ZLC:"
        Me.Lbl_Zona.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frm_Movimento_Un_Consumidor_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(939, 668)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(953, 707)
        Me.Name = "Frm_Movimento_Un_Consumidor_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento Unidade Consumidor"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Un_Consumidor.ResumeLayout(False)
        Me.Gbx_Un_Consumidor.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Ramal_Ligacao.ResumeLayout(False)
        Me.Gbx_Ramal_Ligacao.PerformLayout()
        Me.Gbx_Eq_Medidor.ResumeLayout(False)
        Me.Gbx_Eq_Medidor.PerformLayout()
        Me.Gbx_Tipo_Unc_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Unc_Movimento.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Almoxarifado.ResumeLayout(False)
        Me.Gbx_Laudo_Almox_EQ.ResumeLayout(False)
        Me.Gbx_Laudo_Almox_EQ.PerformLayout()
        CType(Me.Dwg_Laudo_Det_Almox_EQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Laudo_Almox_RL.ResumeLayout(False)
        Me.Gbx_Laudo_Almox_RL.PerformLayout()
        CType(Me.Dwg_Laudo_Det_Almox_RL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_EEq_Medidor_Extra.ResumeLayout(False)
        Me.Gbx_EEq_Medidor_Extra.PerformLayout()
        Me.Gbx_Ramal_Ligacao_Extra.ResumeLayout(False)
        Me.Gbx_Ramal_Ligacao_Extra.PerformLayout()
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.ResumeLayout(False)
        Me.Tlp_Parecer.ResumeLayout(False)
        Me.Tlp_Parecer.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
