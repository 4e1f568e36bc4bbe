Partial Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Gbx_Tipo_Motivo_Movimento = New System.Windows.Forms.GroupBox()
        Me.Chk_Desativa = New System.Windows.Forms.CheckBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Motivo_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Gbx_Un_Consumidor = New System.Windows.Forms.GroupBox()
        Me.Txt_Conta = New System.Windows.Forms.TextBox()
        Me.Txt_Livro = New System.Windows.Forms.TextBox()
        Me.Txt_Zona = New System.Windows.Forms.TextBox()
        Me.Lbl_Zona = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Padrao_Medicao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Un_Consumidor = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Consumidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Consumidor = New System.Windows.Forms.Label()
        Me.Gbx_Ramal_Ligacao_Instalar = New System.Windows.Forms.GroupBox()
        Me.Txt_Qtd_Uc_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Qtd_Uc_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Situacao_Ramal_Ligacao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Ramal_Ligacao_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_New = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_New = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fases_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases_New = New System.Windows.Forms.Label()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fios_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_New = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fios_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_New = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Kg_Fase_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ramal_Ligacao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Fase_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Vl_Total_Comprimento_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Comprimento_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Comprimento_New = New System.Windows.Forms.Label()
        Me.Lbl_Segmento_Condutor_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ramal_Ligacao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Comprimento_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Ramal_Ligacao_New = New System.Windows.Forms.Label()
        Me.Txt_Sg_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ramal_Ligacao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Ramal_Ligacao_New = New System.Windows.Forms.Label()
        Me.Lbl_Material_Almox_Fase_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Material_Almox_Fase_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Neutro_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Fase_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Gbx_Ramal_Ligacao_Retirar = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Situacao_Ramal_Ligacao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Ramal_Ligacao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Ramal_Ligacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Ramal_Ligacao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_Old = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fases_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases_Old = New System.Windows.Forms.Label()
        Me.Txt_Qtd_Uc_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fios_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fios_Old = New System.Windows.Forms.Label()
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Comprimento_Old = New System.Windows.Forms.Label()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_Old = New System.Windows.Forms.Label()
        Me.Txt_Vl_Comprimento_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Comprimento_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ramal_Ligacao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirada = New System.Windows.Forms.Label()
        Me.Txt_Id_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Retirada = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Ramal_Ligacao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Ramal_Ligacao_Old = New System.Windows.Forms.Label()
        Me.Lbl_Segmento_Condutor_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Ramal_Ligacao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Neutro_Old = New System.Windows.Forms.Label()
        Me.Lbl_Id_Ramal_Ligacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Comprimento_Old = New System.Windows.Forms.Label()
        Me.Lbl_Qtd_Uc_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox()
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
        Me.Tlp_Almoxarifado = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Saida_Almox = New System.Windows.Forms.Panel()
        Me.Tlp_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.DataGridView()
        Me.Pnl_Saida_Almox_Total = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pnl_Saida_Almox_Dados = New System.Windows.Forms.Panel()
        Me.Txt_Id_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Saida = New System.Windows.Forms.Label()
        Me.Lbl_Data_Requisicao_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Data_Saida_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Sub_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Sub_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Requisicao_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Pnl_Laudo_Almox = New System.Windows.Forms.Panel()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Laudo_Almox_Dados = New System.Windows.Forms.Panel()
        Me.Txt_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Laudo = New System.Windows.Forms.Label()
        Me.Lbl_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Data_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Pnl_Laudo_Almox_Total = New System.Windows.Forms.Panel()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Validacao_Requisicao = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Valida_Total_Instalar = New System.Windows.Forms.DataGridView()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Tlp_Validacao_Laudo = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox()
        Me.Dwg_Valida_Total_Retirar = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Gbx_Laudo = New System.Windows.Forms.GroupBox()
        Me.Txt_Parecer = New System.Windows.Forms.TextBox()
        Me.Btn_Cadastro_Ramal_Ligacao_New = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Ramal_Ligacao_New = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outra_Saida = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Laudo_Almox = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Tipo_Motivo_Movimento.SuspendLayout()
        Me.Gbx_Un_Consumidor.SuspendLayout()
        Me.Gbx_Ramal_Ligacao_Instalar.SuspendLayout()
        Me.Gbx_Ramal_Ligacao_Retirar.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Tlp_Almoxarifado.SuspendLayout()
        Me.Pnl_Saida_Almox.SuspendLayout()
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.SuspendLayout()
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.SuspendLayout()
        CType(Me.Dwg_Ramal_Ligacao_Saida_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Saida_Almox_Total.SuspendLayout()
        Me.Pnl_Saida_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox.SuspendLayout()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.SuspendLayout()
        CType(Me.Dwg_Ramal_Ligacao_Laudo_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.SuspendLayout()
        Me.Pnl_Laudo_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox_Total.SuspendLayout()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tlp_Validacao_Requisicao.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Validacao_Laudo.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Laudo.SuspendLayout()
        Me.Gbx_Laudo.SuspendLayout()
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
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Fechar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(956, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 646)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(956, 22)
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
        'Gbx_Os_Comercial
        '
        Me.Gbx_Os_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Lbl_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Class_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Sequencia_Os)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Sub_Os_Comercial)
        Me.Gbx_Os_Comercial.Controls.Add(Me.Txt_Id_Os_Comercial)
        Me.Gbx_Os_Comercial.Location = New System.Drawing.Point(6, 75)
        Me.Gbx_Os_Comercial.MinimumSize = New System.Drawing.Size(911, 44)
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(911, 44)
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
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(327, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(578, 23)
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
        Me.Txt_Id_Sub_Os_Comercial.Location = New System.Drawing.Point(300, 16)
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
        Me.Txt_Id_Os_Comercial.Location = New System.Drawing.Point(204, 16)
        Me.Txt_Id_Os_Comercial.MaxLength = 20
        Me.Txt_Id_Os_Comercial.Name = "Txt_Id_Os_Comercial"
        Me.Txt_Id_Os_Comercial.ReadOnly = True
        Me.Txt_Id_Os_Comercial.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Id_Os_Comercial.TabIndex = 2
        Me.Txt_Id_Os_Comercial.TabStop = False
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Tipo_Motivo_Movimento
        '
        Me.Gbx_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Chk_Desativa)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Lbl_Observacao)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Observacao)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Cadastro_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Sg_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Lbl_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Ds_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Localiza_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Id_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(6, 163)
        Me.Gbx_Tipo_Motivo_Movimento.MinimumSize = New System.Drawing.Size(911, 74)
        Me.Gbx_Tipo_Motivo_Movimento.Name = "Gbx_Tipo_Motivo_Movimento"
        Me.Gbx_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(911, 74)
        Me.Gbx_Tipo_Motivo_Movimento.TabIndex = 3
        Me.Gbx_Tipo_Motivo_Movimento.TabStop = False
        Me.Gbx_Tipo_Motivo_Movimento.Text = "Motivo"
        '
        'Chk_Desativa
        '
        Me.Chk_Desativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa.AutoSize = True
        Me.Chk_Desativa.Location = New System.Drawing.Point(835, 18)
        Me.Chk_Desativa.Name = "Chk_Desativa"
        Me.Chk_Desativa.Size = New System.Drawing.Size(70, 19)
        Me.Chk_Desativa.TabIndex = 10
        Me.Chk_Desativa.TabStop = False
        Me.Chk_Desativa.Text = "Desativa"
        Me.Chk_Desativa.UseVisualStyleBackColor = True
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(6, 45)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 11
        Me.Lbl_Observacao.Text = "Obs.:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Observacao.Size = New System.Drawing.Size(832, 28)
        Me.Txt_Observacao.TabIndex = 12
        '
        'Txt_Sg_Tipo_Motivo_Movimento
        '
        Me.Txt_Sg_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(342, 16)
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
        Me.Lbl_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Motivo_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Motivo_Movimento.Text = "Tipo:"
        Me.Lbl_Tipo_Motivo_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Motivo_Movimento
        '
        Me.Txt_Ds_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(379, 16)
        Me.Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Me.Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(429, 23)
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
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Ds_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Ds_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Txt_Id_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Controls.Add(Me.Lbl_Id_Un_Consumidor)
        Me.Gbx_Un_Consumidor.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Un_Consumidor.MinimumSize = New System.Drawing.Size(911, 69)
        Me.Gbx_Un_Consumidor.Name = "Gbx_Un_Consumidor"
        Me.Gbx_Un_Consumidor.Size = New System.Drawing.Size(911, 69)
        Me.Gbx_Un_Consumidor.TabIndex = 0
        Me.Gbx_Un_Consumidor.TabStop = False
        Me.Gbx_Un_Consumidor.Text = "Unidade Consumidora"
        '
        'Txt_Conta
        '
        Me.Txt_Conta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Conta.Location = New System.Drawing.Point(324, 16)
        Me.Txt_Conta.MaxLength = 6
        Me.Txt_Conta.Name = "Txt_Conta"
        Me.Txt_Conta.ReadOnly = True
        Me.Txt_Conta.Size = New System.Drawing.Size(49, 23)
        Me.Txt_Conta.TabIndex = 5
        Me.Txt_Conta.TabStop = False
        Me.Txt_Conta.Text = "000000"
        Me.Txt_Conta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Livro
        '
        Me.Txt_Livro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Livro.Location = New System.Drawing.Point(282, 16)
        Me.Txt_Livro.MaxLength = 2
        Me.Txt_Livro.Name = "Txt_Livro"
        Me.Txt_Livro.ReadOnly = True
        Me.Txt_Livro.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Livro.TabIndex = 4
        Me.Txt_Livro.TabStop = False
        Me.Txt_Livro.Text = "00"
        Me.Txt_Livro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Zona
        '
        Me.Txt_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Zona.Location = New System.Drawing.Point(240, 16)
        Me.Txt_Zona.MaxLength = 3
        Me.Txt_Zona.Name = "Txt_Zona"
        Me.Txt_Zona.ReadOnly = True
        Me.Txt_Zona.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Zona.TabIndex = 3
        Me.Txt_Zona.TabStop = False
        Me.Txt_Zona.Text = "000"
        Me.Txt_Zona.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Zona
        '
        Me.Lbl_Zona.AutoSize = True
        Me.Lbl_Zona.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Zona.Location = New System.Drawing.Point(209, 20)
        Me.Lbl_Zona.Name = "Lbl_Zona"
        Me.Lbl_Zona.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Zona.TabIndex = 2
        Me.Lbl_Zona.Text = "ZLC:"
        Me.Lbl_Zona.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Padrao_Medicao
        '
        Me.Txt_Sg_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(585, 16)
        Me.Txt_Sg_Tipo_Padrao_Medicao.MaxLength = 2
        Me.Txt_Sg_Tipo_Padrao_Medicao.Name = "Txt_Sg_Tipo_Padrao_Medicao"
        Me.Txt_Sg_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Sg_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Padrao_Medicao.TabIndex = 8
        Me.Txt_Sg_Tipo_Padrao_Medicao.TabStop = False
        Me.Txt_Sg_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Padrao_Medicao
        '
        Me.Lbl_Tipo_Padrao_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Padrao_Medicao.AutoSize = True
        Me.Lbl_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(379, 20)
        Me.Lbl_Tipo_Padrao_Medicao.Name = "Lbl_Tipo_Padrao_Medicao"
        Me.Lbl_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Tipo_Padrao_Medicao.TabIndex = 6
        Me.Lbl_Tipo_Padrao_Medicao.Text = "Tipo Padrão:"
        Me.Lbl_Tipo_Padrao_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Padrao_Medicao
        '
        Me.Txt_Ds_Tipo_Padrao_Medicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Padrao_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(629, 16)
        Me.Txt_Ds_Tipo_Padrao_Medicao.MaxLength = 255
        Me.Txt_Ds_Tipo_Padrao_Medicao.Name = "Txt_Ds_Tipo_Padrao_Medicao"
        Me.Txt_Ds_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Ds_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(276, 23)
        Me.Txt_Ds_Tipo_Padrao_Medicao.TabIndex = 9
        Me.Txt_Ds_Tipo_Padrao_Medicao.TabStop = False
        '
        'Txt_Id_Tipo_Padrao_Medicao
        '
        Me.Txt_Id_Tipo_Padrao_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Padrao_Medicao.Location = New System.Drawing.Point(454, 16)
        Me.Txt_Id_Tipo_Padrao_Medicao.MaxLength = 20
        Me.Txt_Id_Tipo_Padrao_Medicao.Name = "Txt_Id_Tipo_Padrao_Medicao"
        Me.Txt_Id_Tipo_Padrao_Medicao.ReadOnly = True
        Me.Txt_Id_Tipo_Padrao_Medicao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Padrao_Medicao.TabIndex = 7
        Me.Txt_Id_Tipo_Padrao_Medicao.TabStop = False
        Me.Txt_Id_Tipo_Padrao_Medicao.Text = "0"
        Me.Txt_Id_Tipo_Padrao_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Un_Consumidor
        '
        Me.Txt_Ds_Un_Consumidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Consumidor.Location = New System.Drawing.Point(73, 40)
        Me.Txt_Ds_Un_Consumidor.MaxLength = 255
        Me.Txt_Ds_Un_Consumidor.Name = "Txt_Ds_Un_Consumidor"
        Me.Txt_Ds_Un_Consumidor.ReadOnly = True
        Me.Txt_Ds_Un_Consumidor.Size = New System.Drawing.Size(832, 23)
        Me.Txt_Ds_Un_Consumidor.TabIndex = 11
        Me.Txt_Ds_Un_Consumidor.TabStop = False
        '
        'Lbl_Ds_Un_Consumidor
        '
        Me.Lbl_Ds_Un_Consumidor.AutoSize = True
        Me.Lbl_Ds_Un_Consumidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Consumidor.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Ds_Un_Consumidor.Name = "Lbl_Ds_Un_Consumidor"
        Me.Lbl_Ds_Un_Consumidor.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Consumidor.TabIndex = 10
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
        'Gbx_Ramal_Ligacao_Instalar
        '
        Me.Gbx_Ramal_Ligacao_Instalar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Qtd_Uc_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Qtd_Uc_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Id_Situacao_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Sg_Situacao_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Situacao_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Ds_Situacao_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Dt_Instalacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Dt_Retirado_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Dt_Retirado_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Qt_Fases_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Qt_Fases_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Qt_Fios_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Pat_Det_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Qt_Fios_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Id_Pat_Det_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Regiao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Id_Regiao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Sg_Regiao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Ds_Regiao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Sg_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Vl_Total_Comprimento_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Ds_Segmento_Condutor_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Btn_Cadastro_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Vl_Total_Comprimento_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Id_Segmento_Condutor_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Btn_Localiza_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Vl_Comprimento_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Segmento_Condutor_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Ds_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Vl_Comprimento_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Ds_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Sg_Segmento_Condutor_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Id_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Id_Ramal_Ligacao_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Material_Almox_Fase_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Id_Material_Almox_Fase_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Lbl_Material_Almox_Neutro_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_New)
        Me.Gbx_Ramal_Ligacao_Instalar.Location = New System.Drawing.Point(6, 473)
        Me.Gbx_Ramal_Ligacao_Instalar.MinimumSize = New System.Drawing.Size(911, 236)
        Me.Gbx_Ramal_Ligacao_Instalar.Name = "Gbx_Ramal_Ligacao_Instalar"
        Me.Gbx_Ramal_Ligacao_Instalar.Size = New System.Drawing.Size(911, 236)
        Me.Gbx_Ramal_Ligacao_Instalar.TabIndex = 5
        Me.Gbx_Ramal_Ligacao_Instalar.TabStop = False
        Me.Gbx_Ramal_Ligacao_Instalar.Text = "Ramal de Ligação - Instalar"
        '
        'Txt_Qtd_Uc_New
        '
        Me.Txt_Qtd_Uc_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Qtd_Uc_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qtd_Uc_New.Location = New System.Drawing.Point(879, 40)
        Me.Txt_Qtd_Uc_New.MaxLength = 255
        Me.Txt_Qtd_Uc_New.Name = "Txt_Qtd_Uc_New"
        Me.Txt_Qtd_Uc_New.ReadOnly = True
        Me.Txt_Qtd_Uc_New.Size = New System.Drawing.Size(26, 23)
        Me.Txt_Qtd_Uc_New.TabIndex = 10
        Me.Txt_Qtd_Uc_New.TabStop = False
        Me.Txt_Qtd_Uc_New.Text = "0"
        Me.Txt_Qtd_Uc_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Qtd_Uc_New
        '
        Me.Lbl_Qtd_Uc_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qtd_Uc_New.AutoSize = True
        Me.Lbl_Qtd_Uc_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qtd_Uc_New.Location = New System.Drawing.Point(818, 44)
        Me.Lbl_Qtd_Uc_New.Name = "Lbl_Qtd_Uc_New"
        Me.Lbl_Qtd_Uc_New.Size = New System.Drawing.Size(58, 15)
        Me.Lbl_Qtd_Uc_New.TabIndex = 9
        Me.Lbl_Qtd_Uc_New.Text = "Qtd. U.C.:"
        Me.Lbl_Qtd_Uc_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Situacao_Ramal_Ligacao_New
        '
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.Location = New System.Drawing.Point(73, 208)
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.MaxLength = 20
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.Name = "Txt_Id_Situacao_Ramal_Ligacao_New"
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.ReadOnly = True
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.TabIndex = 47
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.TabStop = False
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.Text = "0"
        Me.Txt_Id_Situacao_Ramal_Ligacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Ramal_Ligacao_New
        '
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.Location = New System.Drawing.Point(204, 208)
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.MaxLength = 2
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.Name = "Txt_Sg_Situacao_Ramal_Ligacao_New"
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.ReadOnly = True
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.TabIndex = 48
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.TabStop = False
        Me.Txt_Sg_Situacao_Ramal_Ligacao_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Ramal_Ligacao_New
        '
        Me.Lbl_Situacao_Ramal_Ligacao_New.AutoSize = True
        Me.Lbl_Situacao_Ramal_Ligacao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Ramal_Ligacao_New.Location = New System.Drawing.Point(6, 212)
        Me.Lbl_Situacao_Ramal_Ligacao_New.Name = "Lbl_Situacao_Ramal_Ligacao_New"
        Me.Lbl_Situacao_Ramal_Ligacao_New.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Ramal_Ligacao_New.TabIndex = 46
        Me.Lbl_Situacao_Ramal_Ligacao_New.Text = "Situação:"
        Me.Lbl_Situacao_Ramal_Ligacao_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Ramal_Ligacao_New
        '
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Ramal_Ligacao_New.BackColor = System.Drawing.SystemColors.Control
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub
End Class
