Partial Class Frm_Movimento_Trecho_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel
        Me.Tcl_Dados = New System.Windows.Forms.TabControl
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage
        Me.Gbx_Tipo_Pnt_Movimento = New System.Windows.Forms.GroupBox
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Pnt_Movimento = New System.Windows.Forms.Button
        Me.Txt_Sg_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Pnt_Movimento = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Pnt_Movimento = New System.Windows.Forms.Button
        Me.Txt_Id_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label
        Me.Gbx_Segmento_Media_Tensao_Retirar = New System.Windows.Forms.GroupBox
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button
        Me.Lbl_Laudo = New System.Windows.Forms.Label
        Me.Txt_Ds_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Id_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Regiao_Old = New System.Windows.Forms.Label
        Me.Txt_Id_Regiao_Old = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Regiao_Old = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Regiao_Old = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Sg_Segmento_Media_Tensao_Old = New System.Windows.Forms.Label
        Me.Lbl_Dt_Retirada = New System.Windows.Forms.Label
        Me.Dtp_Dt_Retirada = New System.Windows.Forms.DateTimePicker
        Me.Txt_Ds_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Ds_Segmento_Media_Tensao_Old = New System.Windows.Forms.Label
        Me.Txt_Id_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Id_Segmento_Media_Tensao_Old = New System.Windows.Forms.Label
        Me.Gbx_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.GroupBox
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Txt_Sg_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Motivo_Movimento = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Txt_Id_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button
        Me.Lbl_Observacao = New System.Windows.Forms.Label
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button
        Me.Txt_Observacao = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button
        Me.Txt_Id_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox
        Me.Gbx_Segmento_Media_Tensao_Instalar = New System.Windows.Forms.GroupBox
        Me.Lbl_Saida = New System.Windows.Forms.Label
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida = New System.Windows.Forms.TextBox
        Me.Lbl_Pat_Det = New System.Windows.Forms.Label
        Me.Txt_Id_Pat_Det = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida = New System.Windows.Forms.TextBox
        Me.Lbl_Regiao = New System.Windows.Forms.Label
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Segmento_Media_Tensao = New System.Windows.Forms.TextBox
        Me.Lbl_Sg_Segmento_Media_Tensao = New System.Windows.Forms.Label
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker
        Me.Btn_Cadastro_Segmento_Media_Tensao = New System.Windows.Forms.Button
        Me.Btn_Localiza_Segmento_Media_Tensao = New System.Windows.Forms.Button
        Me.Txt_Ds_Segmento_Media_Tensao = New System.Windows.Forms.TextBox
        Me.Lbl_Ds_Segmento_Media_Tensao = New System.Windows.Forms.Label
        Me.Txt_Id_Segmento_Media_Tensao = New System.Windows.Forms.TextBox
        Me.Lbl_Id_Segmento_Media_Tensao = New System.Windows.Forms.Label
        Me.Gbx_Tipo_Pnt_Causas = New System.Windows.Forms.GroupBox
        Me.Chk_Desativa = New System.Windows.Forms.CheckBox
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Pnt_Causas = New System.Windows.Forms.Button
        Me.Txt_Sg_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Pnt_Causas = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Pnt_Causas = New System.Windows.Forms.Button
        Me.Txt_Id_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox
        Me.Tcl_Dados_Tpg_Almoxarifado = New System.Windows.Forms.TabPage
        Me.Gbx_Segmento_Media_Tensao_New = New System.Windows.Forms.GroupBox
        Me.Lbl_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.Label
        Me.Txt_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Total_Kg_Fase_New = New System.Windows.Forms.Label
        Me.Txt_Vl_Total_Kg_Fase_New = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Total_Comprimento_New = New System.Windows.Forms.Label
        Me.Txt_Vl_Total_Comprimento_New = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Comprimento_New = New System.Windows.Forms.Label
        Me.Txt_Vl_Comprimento_New = New System.Windows.Forms.TextBox
        Me.Txt_Qt_Fases_New = New System.Windows.Forms.TextBox
        Me.Lbl_Qt_Fases_New = New System.Windows.Forms.Label
        Me.Txt_Qt_Fios_New = New System.Windows.Forms.TextBox
        Me.Lbl_Qt_Fios_New = New System.Windows.Forms.Label
        Me.Txt_Id_Segmento_Condutor_New = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Segmento_Condutor_New = New System.Windows.Forms.TextBox
        Me.Lbl_Segmento_Condutor_New = New System.Windows.Forms.Label
        Me.Txt_Sg_Segmento_Condutor_New = New System.Windows.Forms.TextBox
        Me.Lbl_Material_Almox_Fase_New = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox_Fase_New = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox_Fase_New = New System.Windows.Forms.TextBox
        Me.Lbl_Material_Almox_Neutro_New = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox
        Me.Gbx_Segmento_Media_Tensao_Old = New System.Windows.Forms.GroupBox
        Me.Lbl_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.Label
        Me.Txt_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.Label
        Me.Txt_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Total_Comprimento_Old = New System.Windows.Forms.Label
        Me.Txt_Vl_Total_Comprimento_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Comprimento_Old = New System.Windows.Forms.Label
        Me.Txt_Vl_Comprimento_Old = New System.Windows.Forms.TextBox
        Me.Txt_Qt_Fases_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Qt_Fases_Old = New System.Windows.Forms.Label
        Me.Txt_Qt_Fios_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Qt_Fios_Old = New System.Windows.Forms.Label
        Me.Txt_Id_Segmento_Condutor_Old = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Segmento_Condutor_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Segmento_Condutor_Old = New System.Windows.Forms.Label
        Me.Txt_Sg_Segmento_Condutor_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Material_Almox_Fase_Old = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Material_Almox_Neutro_Old = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox
        Me.Gbx_Saida_Almox = New System.Windows.Forms.GroupBox
        Me.Dwg_Saida_Det_Almox = New System.Windows.Forms.DataGridView
        Me.Txt_Id_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Lbl_Sub_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Lbl_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Txt_Sub_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Data_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Data_Saida_Almox = New System.Windows.Forms.Label
        Me.Txt_Data_Requisicao_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Data_Requisicao_Almox = New System.Windows.Forms.Label
        Me.Gbx_Laudo_Almox = New System.Windows.Forms.GroupBox
        Me.Dwg_Laudo_Det_Almox = New System.Windows.Forms.DataGridView
        Me.Txt_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Lbl_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Lbl_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Txt_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.Label
        Me.Txt_Data_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Data_Laudo_Almox = New System.Windows.Forms.Label
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage
        Me.Tlp_Validaccao = New System.Windows.Forms.TableLayoutPanel
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage
        Me.Gbx_Laudo = New System.Windows.Forms.GroupBox
        Me.Txt_Parecer = New System.Windows.Forms.TextBox
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Movimento.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Gbx_Segmento_Media_Tensao_Retirar.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.SuspendLayout()
        Me.Gbx_Segmento_Media_Tensao_Instalar.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Causas.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Gbx_Segmento_Media_Tensao_New.SuspendLayout()
        Me.Gbx_Segmento_Media_Tensao_Old.SuspendLayout()
        Me.Gbx_Saida_Almox.SuspendLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Laudo_Almox.SuspendLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validaccao.SuspendLayout()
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
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(1189, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 1
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = Global.Falcon_Cad.My.Resources.Resources.add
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
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = Global.Falcon_Cad.My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = Global.Falcon_Cad.My.Resources.Resources.remove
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
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = Global.Falcon_Cad.My.Resources.Resources.search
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
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = Global.Falcon_Cad.My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = Global.Falcon_Cad.My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = Global.Falcon_Cad.My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = False
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 963)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(1189, 22)
        Me.Sts_Barra_Situacao.TabIndex = 3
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
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Almoxarifado)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Laudo)
        Me.Tcl_Dados.Location = New System.Drawing.Point(2, 57)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(932, 903)
        Me.Tcl_Dados.TabIndex = 4
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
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
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(924, 875)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Gbx_Tipo_Pnt_Movimento
        '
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
        Me.Gbx_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 4)
        Me.Gbx_Tipo_Pnt_Movimento.Name = "Gbx_Tipo_Pnt_Movimento"
        Me.Gbx_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(909, 44)
        Me.Gbx_Tipo_Pnt_Movimento.TabIndex = 0
        Me.Gbx_Tipo_Pnt_Movimento.TabStop = False
        Me.Gbx_Tipo_Pnt_Movimento.Text = "Tipo do Movimento"
        '
        'Btn_Reg_Ult_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ult_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Name = "Btn_Reg_Pri_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Name = "Btn_Reg_Prox_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ant_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Movimento
        '
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Name = "Btn_Cadastro_Tipo_Pnt_Movimento"
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Pnt_Movimento
        '
        Me.Txt_Sg_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(344, 16)
        Me.Txt_Sg_Tipo_Pnt_Movimento.MaxLength = 2
        Me.Txt_Sg_Tipo_Pnt_Movimento.Name = "Txt_Sg_Tipo_Pnt_Movimento"
        Me.Txt_Sg_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Sg_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(36, 23)
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabIndex = 8
        Me.Txt_Sg_Tipo_Pnt_Movimento.TabStop = False
        Me.Txt_Sg_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Pnt_Movimento
        '
        Me.Lbl_Tipo_Pnt_Movimento.AutoSize = True
        Me.Lbl_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Pnt_Movimento.Name = "Lbl_Tipo_Pnt_Movimento"
        Me.Lbl_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pnt_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Pnt_Movimento.Text = "Tipo:"
        Me.Lbl_Tipo_Pnt_Movimento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Pnt_Movimento
        '
        Me.Txt_Ds_Tipo_Pnt_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Pnt_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(381, 16)
        Me.Txt_Ds_Tipo_Pnt_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Pnt_Movimento.Name = "Txt_Ds_Tipo_Pnt_Movimento"
        Me.Txt_Ds_Tipo_Pnt_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(520, 23)
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Pnt_Movimento.TabStop = False
        '
        'Btn_Localiza_Tipo_Pnt_Movimento
        '
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Name = "Btn_Localiza_Tipo_Pnt_Movimento"
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Pnt_Movimento
        '
        Me.Txt_Id_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Tipo_Pnt_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Pnt_Movimento.Name = "Txt_Id_Tipo_Pnt_Movimento"
        Me.Txt_Id_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pnt_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Pnt_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Pnt_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Pat
        '
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Pat.Location = New System.Drawing.Point(6, 408)
        Me.Gbx_Pat.Name = "Gbx_Pat"
        Me.Gbx_Pat.Size = New System.Drawing.Size(909, 44)
        Me.Gbx_Pat.TabIndex = 2
        Me.Gbx_Pat.TabStop = False
        Me.Gbx_Pat.Text = "Patrimônio"
        '
        'Txt_Dt_Termino
        '
        Me.Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Termino.Location = New System.Drawing.Point(829, 16)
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
        Me.Txt_Dt_Inicio.Location = New System.Drawing.Point(732, 16)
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
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(228, 16)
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
        Me.Btn_Localiza_Pat.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 2
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pat, "Localiza")
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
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
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(252, 16)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(453, 23)
        Me.Txt_Ds_Pat.TabIndex = 4
        Me.Txt_Ds_Pat.TabStop = False
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(804, 20)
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
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(711, 20)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 5
        Me.Lbl_Dt_Inicio.Text = "De"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Segmento_Media_Tensao_Retirar
        '
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Btn_Localiza_Outro_Laudo)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Laudo)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Laudo_Almox)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Laudo_Almox)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Sg_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Ds_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Txt_Id_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Controls.Add(Me.Lbl_Id_Segmento_Media_Tensao_Old)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Location = New System.Drawing.Point(6, 452)
        Me.Gbx_Segmento_Media_Tensao_Retirar.Name = "Gbx_Segmento_Media_Tensao_Retirar"
        Me.Gbx_Segmento_Media_Tensao_Retirar.Size = New System.Drawing.Size(909, 139)
        Me.Gbx_Segmento_Media_Tensao_Retirar.TabIndex = 3
        Me.Gbx_Segmento_Media_Tensao_Retirar.TabStop = False
        Me.Gbx_Segmento_Media_Tensao_Retirar.Text = "Segmento de Média Tensão - Retirar"
        '
        'Btn_Localiza_Outro_Laudo
        '
        Me.Btn_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo.Image = Global.Falcon_Cad.My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(205, 112)
        Me.Btn_Localiza_Outro_Laudo.Name = "Btn_Localiza_Outro_Laudo"
        Me.Btn_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo.TabIndex = 19
        Me.Btn_Localiza_Outro_Laudo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Lbl_Laudo
        '
        Me.Lbl_Laudo.AutoSize = True
        Me.Lbl_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Laudo.Location = New System.Drawing.Point(6, 116)
        Me.Lbl_Laudo.Name = "Lbl_Laudo"
        Me.Lbl_Laudo.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo.TabIndex = 17
        Me.Lbl_Laudo.Text = "Laudo:"
        Me.Lbl_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InitializeComponentPart2()
        '
        Me.InitializeComponentPart2()
        '
        'InitializeComponentPart3()
        '
        Me.InitializeComponentPart3()
        '
        'InitializeComponentPart4()
        '
        Me.InitializeComponentPart4()

    End Sub
End Class
