Partial Class Frm_Cadastro_Barramento
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Btn_Reg_Ult_Condutor_Bitola = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Bitola = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Bitola = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Bitola = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Bitola = New System.Windows.Forms.Button()
        Me.Txt_Sg_Condutor_Bitola = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Condutor_Bitola = New System.Windows.Forms.Button()
        Me.Txt_Id_Condutor_Bitola = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Isolacao_Barramento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Isolacao_Barramento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Isolacao_Barramento = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Isolacao_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Isolacao_Barramento = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Material_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Material_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Material_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Material_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Material_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Material_Barramento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Material_Barramento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Material_Barramento = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Material_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Material_Barramento = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Barramento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Barramento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Barramento = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Barramento = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Distribuidora = New System.Windows.Forms.Button()
        Me.Txt_Id_Situacao_Barramento = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Barramento = New System.Windows.Forms.Label()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Situacao_Barramento = New System.Windows.Forms.Button()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Barramento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Barramento = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Prox_Situacao_Barramento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Situacao_Barramento = New System.Windows.Forms.Button()
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Btn_Cadastro_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Lbl_Subestacao = New System.Windows.Forms.Label()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Proprietario = New System.Windows.Forms.Button()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Proprietario = New System.Windows.Forms.Button()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Subestacao = New System.Windows.Forms.Button()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Btn_Reg_Ult_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Tcl_Dados_Tpg_MCPSE = New System.Windows.Forms.TabPage()
        Me.Gbx_Dados_Impedancia_Positiva = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Z_X1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Z_X1 = New System.Windows.Forms.Label()
        Me.Txt_Vl_Z_R1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Z_R1 = New System.Windows.Forms.Label()
        Me.Gbx_Dados_Impedancia_Zero = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Z_X0 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Z_X0 = New System.Windows.Forms.Label()
        Me.Txt_Vl_Z_R0 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Z_R0 = New System.Windows.Forms.Label()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        Me.Gbx_Dados_Impedancia_Positiva.SuspendLayout()
        Me.Gbx_Dados_Impedancia_Zero.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tsb_Alimentador, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(971, 54)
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
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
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
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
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
        'Tsp_Barra_Opcoes_Tsb_Alimentador
        '
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.Image = My.Resources.Resources.Alimentador32x32
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.Name = "Tsp_Barra_Opcoes_Tsb_Alimentador"
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.Size = New System.Drawing.Size(39, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.Text = "Alim."
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador.ToolTipText = "Consumidores"
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 384)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(971, 22)
        Me.Sts_Barra_Situacao.TabIndex = 5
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
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(7, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(956, 83)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Barramento da Subestação"
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(890, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 4
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(874, 23)
        Me.Txt_Descricao.TabIndex = 6
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 5
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(250, 20)
        Me.Txt_Sigla.MaxLength = 20
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(216, 23)
        Me.Txt_Sigla.TabIndex = 3
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(209, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sigla.TabIndex = 2
        Me.Lbl_Sigla.Text = "Sigla:"
        Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(73, 20)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id
        '
        Me.Lbl_Id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Outros)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_MCPSE)
        Me.Tcl_Dados.Location = New System.Drawing.Point(7, 146)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(956, 179)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Condutor_Bitola)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Isolacao_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Material_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Barramento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Vl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(948, 151)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Btn_Reg_Ult_Condutor_Bitola
        '
        Me.Btn_Reg_Ult_Condutor_Bitola.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Condutor_Bitola.Location = New System.Drawing.Point(330, 122)
        Me.Btn_Reg_Ult_Condutor_Bitola.Name = "Btn_Reg_Ult_Condutor_Bitola"
        Me.Btn_Reg_Ult_Condutor_Bitola.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Condutor_Bitola.TabIndex = 46
        Me.Btn_Reg_Ult_Condutor_Bitola.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Condutor_Bitola, "Último Registro")
        Me.Btn_Reg_Ult_Condutor_Bitola.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Condutor_Bitola
        '
        Me.Btn_Reg_Pri_Condutor_Bitola.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Condutor_Bitola.Location = New System.Drawing.Point(261, 122)
        Me.Btn_Reg_Pri_Condutor_Bitola.Name = "Btn_Reg_Pri_Condutor_Bitola"
        Me.Btn_Reg_Pri_Condutor_Bitola.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Condutor_Bitola.TabIndex = 43
        Me.Btn_Reg_Pri_Condutor_Bitola.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Condutor_Bitola, "Primeiro Registro")
        Me.Btn_Reg_Pri_Condutor_Bitola.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Condutor_Bitola
        '
        Me.Btn_Reg_Prox_Condutor_Bitola.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Condutor_Bitola.Location = New System.Drawing.Point(307, 122)
        Me.Btn_Reg_Prox_Condutor_Bitola.Name = "Btn_Reg_Prox_Condutor_Bitola"
        Me.Btn_Reg_Prox_Condutor_Bitola.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Condutor_Bitola.TabIndex = 45
        Me.Btn_Reg_Prox_Condutor_Bitola.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Condutor_Bitola, "Próximo Registro")
        Me.Btn_Reg_Prox_Condutor_Bitola.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Condutor_Bitola
        '
        Me.Btn_Reg_Ant_Condutor_Bitola.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Condutor_Bitola.Location = New System.Drawing.Point(284, 122)
        Me.Btn_Reg_Ant_Condutor_Bitola.Name = "Btn_Reg_Ant_Condutor_Bitola"
        Me.Btn_Reg_Ant_Condutor_Bitola.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Condutor_Bitola.TabIndex = 44
        Me.Btn_Reg_Ant_Condutor_Bitola.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Condutor_Bitola, "Registro Anterior")
        Me.Btn_Reg_Ant_Condutor_Bitola.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Condutor_Bitola
        '
        Me.Btn_Cadastro_Condutor_Bitola.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Condutor_Bitola.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Condutor_Bitola.Location = New System.Drawing.Point(353, 122)
        Me.Btn_Cadastro_Condutor_Bitola.Name = "Btn_Cadastro_Condutor_Bitola"
        Me.Btn_Cadastro_Condutor_Bitola.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Condutor_Bitola.TabIndex = 47
        Me.Btn_Cadastro_Condutor_Bitola.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Condutor_Bitola, "Cadastro")
        Me.Btn_Cadastro_Condutor_Bitola.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Condutor_Bitola
        '
        Me.Txt_Sg_Condutor_Bitola.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola.Enabled = False
        Me.Txt_Sg_Condutor_Bitola.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola.Location = New System.Drawing.Point(380, 122)
        Me.Txt_Sg_Condutor_Bitola.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola.Name = "Txt_Sg_Condutor_Bitola"
        Me.Txt_Sg_Condutor_Bitola.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola.TabIndex = 48
        Me.Txt_Sg_Condutor_Bitola.TabStop = False
        Me.Txt_Sg_Condutor_Bitola.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola
        '
        Me.Lbl_Condutor_Bitola.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Condutor_Bitola.AutoSize = True
        Me.Lbl_Condutor_Bitola.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola.Location = New System.Drawing.Point(7, 125)
        Me.Lbl_Condutor_Bitola.Name = "Lbl_Condutor_Bitola"
        Me.Lbl_Condutor_Bitola.Size = New System.Drawing.Size(40, 15)
        Me.Lbl_Condutor_Bitola.TabIndex = 40
        Me.Lbl_Condutor_Bitola.Text = "Bitola:"
        Me.Lbl_Condutor_Bitola.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola
        '
        Me.Txt_Ds_Condutor_Bitola.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola.Enabled = False
        Me.Txt_Ds_Condutor_Bitola.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola.Location = New System.Drawing.Point(489, 122)
        Me.Txt_Ds_Condutor_Bitola.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola.Name = "Txt_Ds_Condutor_Bitola"
        Me.Txt_Ds_Condutor_Bitola.Size = New System.Drawing.Size(449, 23)
        Me.Txt_Ds_Condutor_Bitola.TabIndex = 49
        Me.Txt_Ds_Condutor_Bitola.TabStop = False
        '
        'Btn_Localiza_Condutor_Bitola
        '
        Me.Btn_Localiza_Condutor_Bitola.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Condutor_Bitola.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Condutor_Bitola.Location = New System.Drawing.Point(238, 122)
        Me.Btn_Localiza_Condutor_Bitola.Name = "Btn_Localiza_Condutor_Bitola"
        Me.Btn_Localiza_Condutor_Bitola.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Condutor_Bitola.TabIndex = 42
        Me.Btn_Localiza_Condutor_Bitola.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Condutor_Bitola, "Localiza")
        Me.Btn_Localiza_Condutor_Bitola.UseVisualStyleBackColor = True
        '
        'Txt_Id_Condutor_Bitola
        '
        Me.Txt_Id_Condutor_Bitola.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola.Location = New System.Drawing.Point(104, 122)
        Me.Txt_Id_Condutor_Bitola.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola.Name = "Txt_Id_Condutor_Bitola"
        Me.Txt_Id_Condutor_Bitola.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola.TabIndex = 41
        Me.Txt_Id_Condutor_Bitola.Text = "0"
        Me.Txt_Id_Condutor_Bitola.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Tipo_Isolacao_Barramento
        '
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento.Name = "Btn_Reg_Ult_Tipo_Isolacao_Barramento"
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Isolacao_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Isolacao_Barramento
        '
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento.Name = "Btn_Reg_Pri_Tipo_Isolacao_Barramento"
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Isolacao_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Isolacao_Barramento
        '
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento.Name = "Btn_Reg_Prox_Tipo_Isolacao_Barramento"
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Isolacao_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Isolacao_Barramento
        '
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento.Name = "Btn_Reg_Ant_Tipo_Isolacao_Barramento"
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Isolacao_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Isolacao_Barramento
        '
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.Name = "Btn_Cadastro_Tipo_Isolacao_Barramento"
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Isolacao_Barramento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Isolacao_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Isolacao_Barramento
        '
        Me.Txt_Sg_Tipo_Isolacao_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Isolacao_Barramento.Enabled = False
        Me.Txt_Sg_Tipo_Isolacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Isolacao_Barramento.MaxLength = 3
        Me.Txt_Sg_Tipo_Isolacao_Barramento.Name = "Txt_Sg_Tipo_Isolacao_Barramento"
        Me.Txt_Sg_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(42, 23)
        Me.Txt_Sg_Tipo_Isolacao_Barramento.TabIndex = 38
        Me.Txt_Sg_Tipo_Isolacao_Barramento.TabStop = False
        Me.Txt_Sg_Tipo_Isolacao_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Isolacao_Barramento
        '
        Me.Lbl_Tipo_Isolacao_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Isolacao_Barramento.AutoSize = True
        Me.Lbl_Tipo_Isolacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Tipo_Isolacao_Barramento.Name = "Lbl_Tipo_Isolacao_Barramento"
        Me.Lbl_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Tipo_Isolacao_Barramento.TabIndex = 30
        Me.Lbl_Tipo_Isolacao_Barramento.Text = "Isolação:"
        Me.Lbl_Tipo_Isolacao_Barramento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Isolacao_Barramento
        '
        Me.Txt_Ds_Tipo_Isolacao_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Isolacao_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Isolacao_Barramento.Enabled = False
        Me.Txt_Ds_Tipo_Isolacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(428, 94)
        Me.Txt_Ds_Tipo_Isolacao_Barramento.MaxLength = 255
        Me.Txt_Ds_Tipo_Isolacao_Barramento.Name = "Txt_Ds_Tipo_Isolacao_Barramento"
        Me.Txt_Ds_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(510, 23)
        Me.Txt_Ds_Tipo_Isolacao_Barramento.TabIndex = 39
        Me.Txt_Ds_Tipo_Isolacao_Barramento.TabStop = False
        '
        'Btn_Localiza_Tipo_Isolacao_Barramento
        '
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.Name = "Btn_Localiza_Tipo_Isolacao_Barramento"
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.TabIndex = 32
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Isolacao_Barramento, "Localiza")
        Me.Btn_Localiza_Tipo_Isolacao_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Isolacao_Barramento
        '
        Me.Txt_Id_Tipo_Isolacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Isolacao_Barramento.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Isolacao_Barramento.MaxLength = 20
        Me.Txt_Id_Tipo_Isolacao_Barramento.Name = "Txt_Id_Tipo_Isolacao_Barramento"
        Me.Txt_Id_Tipo_Isolacao_Barramento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Isolacao_Barramento.TabIndex = 31
        Me.Txt_Id_Tipo_Isolacao_Barramento.Text = "0"
        Me.Txt_Id_Tipo_Isolacao_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Tipo_Material_Barramento
        '
        Me.Btn_Reg_Ult_Tipo_Material_Barramento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Material_Barramento.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Material_Barramento.Name = "Btn_Reg_Ult_Tipo_Material_Barramento"
        Me.Btn_Reg_Ult_Tipo_Material_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Material_Barramento.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Material_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Material_Barramento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Material_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Material_Barramento
        '
        Me.Btn_Reg_Pri_Tipo_Material_Barramento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Material_Barramento.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Material_Barramento.Name = "Btn_Reg_Pri_Tipo_Material_Barramento"
        Me.Btn_Reg_Pri_Tipo_Material_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Material_Barramento.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Material_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Material_Barramento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Material_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Material_Barramento
        '
        Me.Btn_Reg_Prox_Tipo_Material_Barramento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Material_Barramento.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Material_Barramento.Name = "Btn_Reg_Prox_Tipo_Material_Barramento"
        Me.Btn_Reg_Prox_Tipo_Material_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Material_Barramento.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Material_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Material_Barramento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Material_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Material_Barramento
        '
        Me.Btn_Reg_Ant_Tipo_Material_Barramento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Material_Barramento.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Material_Barramento.Name = "Btn_Reg_Ant_Tipo_Material_Barramento"
        Me.Btn_Reg_Ant_Tipo_Material_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Material_Barramento.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Material_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Material_Barramento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Material_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Material_Barramento
        '
        Me.Btn_Cadastro_Tipo_Material_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Material_Barramento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Material_Barramento.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Material_Barramento.Name = "Btn_Cadastro_Tipo_Material_Barramento"
        Me.Btn_Cadastro_Tipo_Material_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Material_Barramento.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Material_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Material_Barramento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Material_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Material_Barramento
        '
        Me.Txt_Sg_Tipo_Material_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Material_Barramento.Enabled = False
        Me.Txt_Sg_Tipo_Material_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Material_Barramento.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Material_Barramento.MaxLength = 3
        Me.Txt_Sg_Tipo_Material_Barramento.Name = "Txt_Sg_Tipo_Material_Barramento"
        Me.Txt_Sg_Tipo_Material_Barramento.Size = New System.Drawing.Size(42, 23)
        Me.Txt_Sg_Tipo_Material_Barramento.TabIndex = 28
        Me.Txt_Sg_Tipo_Material_Barramento.TabStop = False
        Me.Txt_Sg_Tipo_Material_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Material_Barramento
        '
        Me.Lbl_Tipo_Material_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Material_Barramento.AutoSize = True
        Me.Lbl_Tipo_Material_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Material_Barramento.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Tipo_Material_Barramento.Name = "Lbl_Tipo_Material_Barramento"
        Me.Lbl_Tipo_Material_Barramento.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Tipo_Material_Barramento.TabIndex = 20
        Me.Lbl_Tipo_Material_Barramento.Text = "Material:"
        Me.Lbl_Tipo_Material_Barramento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Material_Barramento
        '
        Me.Txt_Ds_Tipo_Material_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Material_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Material_Barramento.Enabled = False
        Me.Txt_Ds_Tipo_Material_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Material_Barramento.Location = New System.Drawing.Point(428, 65)
        Me.Txt_Ds_Tipo_Material_Barramento.MaxLength = 255
        Me.Txt_Ds_Tipo_Material_Barramento.Name = "Txt_Ds_Tipo_Material_Barramento"
        Me.Txt_Ds_Tipo_Material_Barramento.Size = New System.Drawing.Size(510, 23)
        Me.Txt_Ds_Tipo_Material_Barramento.TabIndex = 29
        Me.Txt_Ds_Tipo_Material_Barramento.TabStop = False
        '
        'Btn_Localiza_Tipo_Material_Barramento
        '
        Me.Btn_Localiza_Tipo_Material_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Material_Barramento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Material_Barramento.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Material_Barramento.Name = "Btn_Localiza_Tipo_Material_Barramento"
        Me.Btn_Localiza_Tipo_Material_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Material_Barramento.TabIndex = 22
        Me.Btn_Localiza_Tipo_Material_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Material_Barramento, "Localiza")
        Me.Btn_Localiza_Tipo_Material_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Material_Barramento
        '
        Me.Txt_Id_Tipo_Material_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Material_Barramento.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Tipo_Material_Barramento.MaxLength = 20
        Me.Txt_Id_Tipo_Material_Barramento.Name = "Txt_Id_Tipo_Material_Barramento"
        Me.Txt_Id_Tipo_Material_Barramento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Material_Barramento.TabIndex = 21
        Me.Txt_Id_Tipo_Material_Barramento.Text = "0"
        Me.Txt_Id_Tipo_Material_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Tipo_Barramento
        '
        Me.Btn_Reg_Ult_Tipo_Barramento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Barramento.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Barramento.Name = "Btn_Reg_Ult_Tipo_Barramento"
        Me.Btn_Reg_Ult_Tipo_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Barramento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Barramento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Barramento
        '
        Me.Btn_Reg_Pri_Tipo_Barramento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Barramento.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Barramento.Name = "Btn_Reg_Pri_Tipo_Barramento"
        Me.Btn_Reg_Pri_Tipo_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Barramento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Barramento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Barramento
        '
        Me.Btn_Reg_Prox_Tipo_Barramento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Barramento.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Barramento.Name = "Btn_Reg_Prox_Tipo_Barramento"
        Me.Btn_Reg_Prox_Tipo_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Barramento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Barramento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Barramento
        '
        Me.Btn_Reg_Ant_Tipo_Barramento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Barramento.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Barramento.Name = "Btn_Reg_Ant_Tipo_Barramento"
        Me.Btn_Reg_Ant_Tipo_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Barramento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Barramento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Barramento
        '
        Me.Btn_Cadastro_Tipo_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Barramento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Barramento.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Barramento.Name = "Btn_Cadastro_Tipo_Barramento"
        Me.Btn_Cadastro_Tipo_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Barramento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Barramento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Barramento
        '
        Me.Txt_Sg_Tipo_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Barramento.Enabled = False
        Me.Txt_Sg_Tipo_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Barramento.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Barramento.MaxLength = 2
        Me.Txt_Sg_Tipo_Barramento.Name = "Txt_Sg_Tipo_Barramento"
        Me.Txt_Sg_Tipo_Barramento.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Barramento.TabIndex = 8
        Me.Txt_Sg_Tipo_Barramento.TabStop = False
        Me.Txt_Sg_Tipo_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Barramento
        '
        Me.Lbl_Tipo_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Barramento.AutoSize = True
        Me.Lbl_Tipo_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Barramento.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Barramento.Name = "Lbl_Tipo_Barramento"
        Me.Lbl_Tipo_Barramento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Barramento.TabIndex = 0
        Me.Lbl_Tipo_Barramento.Text = "Tipo:"
        Me.Lbl_Tipo_Barramento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Barramento
        '
        Me.Txt_Ds_Tipo_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Barramento.Enabled = False
        Me.Txt_Ds_Tipo_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Barramento.Location = New System.Drawing.Point(419, 7)
        Me.Txt_Ds_Tipo_Barramento.MaxLength = 255
        Me.Txt_Ds_Tipo_Barramento.Name = "Txt_Ds_Tipo_Barramento"
        Me.Txt_Ds_Tipo_Barramento.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Tipo_Barramento.TabIndex = 9
        Me.Txt_Ds_Tipo_Barramento.TabStop = False
        '
        'Btn_Localiza_Tipo_Barramento
        '
        Me.Btn_Localiza_Tipo_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Barramento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Barramento.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Barramento.Name = "Btn_Localiza_Tipo_Barramento"
        Me.Btn_Localiza_Tipo_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Barramento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Barramento, "Localiza")
        Me.Btn_Localiza_Tipo_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Barramento
        '
        Me.Txt_Id_Tipo_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Barramento.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Barramento.MaxLength = 20
        Me.Txt_Id_Tipo_Barramento.Name = "Txt_Id_Tipo_Barramento"
        Me.Txt_Id_Tipo_Barramento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Barramento.TabIndex = 1
        Me.Txt_Id_Tipo_Barramento.Text = "0"
        Me.Txt_Id_Tipo_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Tensao
        '
        Me.Txt_Vl_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Tensao.Enabled = False
        Me.Txt_Vl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Tensao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Vl_Tipo_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Tensao.Name = "Txt_Vl_Tipo_Tensao"
        Me.Txt_Vl_Tipo_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Tensao.TabIndex = 18
        Me.Txt_Vl_Tipo_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Tensao
        '
        Me.Lbl_Tipo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Tensao.AutoSize = True
        Me.Lbl_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Tensao.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Tipo_Tensao.Name = "Lbl_Tipo_Tensao"
        Me.Lbl_Tipo_Tensao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Tipo_Tensao.TabIndex = 10
        Me.Lbl_Tipo_Tensao.Text = "Tensão:"
        Me.Lbl_Tipo_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Tensao
        '
        Me.Txt_Id_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Tensao.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Tensao.Name = "Txt_Id_Tipo_Tensao"
        Me.Txt_Id_Tipo_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Tensao.TabIndex = 11
        Me.Txt_Id_Tipo_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Tipo_Tensao
        '
        Me.Txt_Ds_Tipo_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Tensao.Enabled = False
        Me.Txt_Ds_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Tensao.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Tipo_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Tensao.Name = "Txt_Ds_Tipo_Tensao"
        Me.Txt_Ds_Tipo_Tensao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Tipo_Tensao.TabIndex = 19
        Me.Txt_Ds_Tipo_Tensao.TabStop = False
        '
        'Btn_Localiza_Tipo_Tensao
        '
        Me.Btn_Localiza_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Tensao.Name = "Btn_Localiza_Tipo_Tensao"
        Me.Btn_Localiza_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao.TabIndex = 12
        Me.Btn_Localiza_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Tensao
        '
        Me.Btn_Cadastro_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Tensao.Name = "Btn_Cadastro_Tipo_Tensao"
        Me.Btn_Cadastro_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Tensao.Name = "Btn_Reg_Ant_Tipo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Tensao.Name = "Btn_Reg_Prox_Tipo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Tensao.Name = "Btn_Reg_Pri_Tipo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Tensao.Name = "Btn_Reg_Ult_Tipo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Situacao_Barramento)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Distribuidora)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Subestacao)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(948, 151)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 1
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 1
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Enabled = False
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 9
        Me.Txt_Ds_Distribuidora.TabStop = False
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Distribuidora.TabIndex = 0
        Me.Lbl_Distribuidora.Text = "Distribuidora:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Enabled = False
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 8
        Me.Txt_Sg_Distribuidora.TabStop = False
        '
        'Btn_Reg_Ult_Distribuidora
        '
        Me.Btn_Reg_Ult_Distribuidora.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Distribuidora.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Distribuidora.Name = "Btn_Reg_Ult_Distribuidora"
        Me.Btn_Reg_Ult_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Distribuidora.TabIndex = 6
        Me.Btn_Reg_Ult_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Distribuidora, "Último Registro")
        Me.Btn_Reg_Ult_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Distribuidora
        '
        Me.Btn_Reg_Prox_Distribuidora.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Distribuidora.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Distribuidora.Name = "Btn_Reg_Prox_Distribuidora"
        Me.Btn_Reg_Prox_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Distribuidora.TabIndex = 5
        Me.Btn_Reg_Prox_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Distribuidora, "Próximo Registro")
        Me.Btn_Reg_Prox_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Distribuidora
        '
        Me.Btn_Localiza_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Distribuidora.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Distribuidora.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Distribuidora.Name = "Btn_Localiza_Distribuidora"
        Me.Btn_Localiza_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Distribuidora.TabIndex = 2
        Me.Btn_Localiza_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Distribuidora, "Localiza")
        Me.Btn_Localiza_Distribuidora.UseVisualStyleBackColor = True
        '
        'Txt_Id_Situacao_Barramento
        '
        Me.Txt_Id_Situacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Barramento.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Situacao_Barramento.MaxLength = 20
        Me.Txt_Id_Situacao_Barramento.Name = "Txt_Id_Situacao_Barramento"
        Me.Txt_Id_Situacao_Barramento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Barramento.TabIndex = 31
        Me.Txt_Id_Situacao_Barramento.Text = "0"
        Me.Txt_Id_Situacao_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Barramento
        '
        Me.Lbl_Situacao_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Barramento.AutoSize = True
        Me.Lbl_Situacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Barramento.Location = New System.Drawing.Point(7, 98)
        Me.Lbl_Situacao_Barramento.Name = "Lbl_Situacao_Barramento"
        Me.Lbl_Situacao_Barramento.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Barramento.TabIndex = 30
        Me.Lbl_Situacao_Barramento.Text = "Situação:"
        Me.Lbl_Situacao_Barramento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 21
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Situacao_Barramento
        '
        Me.Btn_Localiza_Situacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Barramento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Barramento.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Situacao_Barramento.Name = "Btn_Localiza_Situacao_Barramento"
        Me.Btn_Localiza_Situacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Barramento.TabIndex = 32
        Me.Btn_Localiza_Situacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Barramento, "Localiza")
        Me.Btn_Localiza_Situacao_Barramento.UseVisualStyleBackColor = True
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 69)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 20
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Barramento
        '
        Me.Txt_Ds_Situacao_Barramento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Barramento.Enabled = False
        Me.Txt_Ds_Situacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Barramento.Location = New System.Drawing.Point(419, 94)
        Me.Txt_Ds_Situacao_Barramento.MaxLength = 255
        Me.Txt_Ds_Situacao_Barramento.Name = "Txt_Ds_Situacao_Barramento"
        Me.Txt_Ds_Situacao_Barramento.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Situacao_Barramento.TabIndex = 39
        Me.Txt_Ds_Situacao_Barramento.TabStop = False
        '
        'Txt_Id_Subestacao
        '
        Me.Txt_Id_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Subestacao.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Subestacao.MaxLength = 20
        Me.Txt_Id_Subestacao.Name = "Txt_Id_Subestacao"
        Me.Txt_Id_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Subestacao.TabIndex = 11
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Barramento
        '
        Me.Txt_Sg_Situacao_Barramento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Barramento.Enabled = False
        Me.Txt_Sg_Situacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Barramento.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Situacao_Barramento.MaxLength = 2
        Me.Txt_Sg_Situacao_Barramento.Name = "Txt_Sg_Situacao_Barramento"
        Me.Txt_Sg_Situacao_Barramento.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Barramento.TabIndex = 38
        Me.Txt_Sg_Situacao_Barramento.TabStop = False
        Me.Txt_Sg_Situacao_Barramento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Localiza_Proprietario
        '
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 22
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Barramento
        '
        Me.Btn_Cadastro_Situacao_Barramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Barramento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Barramento.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Situacao_Barramento.Name = "Btn_Cadastro_Situacao_Barramento"
        Me.Btn_Cadastro_Situacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Barramento.TabIndex = 37
        Me.Btn_Cadastro_Situacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Barramento, "Cadastro")
        Me.Btn_Cadastro_Situacao_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Subestacao
        '
        Me.Btn_Localiza_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Subestacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Subestacao.Name = "Btn_Localiza_Subestacao"
        Me.Btn_Localiza_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Subestacao.TabIndex = 12
        Me.Btn_Localiza_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Subestacao, "Localiza")
        Me.Btn_Localiza_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Barramento
        '
        Me.Btn_Reg_Ant_Situacao_Barramento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Barramento.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Situacao_Barramento.Name = "Btn_Reg_Ant_Situacao_Barramento"
        Me.Btn_Reg_Ant_Situacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Barramento.TabIndex = 34
        Me.Btn_Reg_Ant_Situacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Barramento, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Enabled = False
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 65)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 29
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Btn_Reg_Prox_Situacao_Barramento
        '
        Me.Btn_Reg_Prox_Situacao_Barramento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Barramento.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Situacao_Barramento.Name = "Btn_Reg_Prox_Situacao_Barramento"
        Me.Btn_Reg_Prox_Situacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Barramento.TabIndex = 35
        Me.Btn_Reg_Prox_Situacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Barramento, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Barramento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Distribuidora
        '
        Me.Btn_Cadastro_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Distribuidora.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Distribuidora.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Distribuidora.Name = "Btn_Cadastro_Distribuidora"
        Me.Btn_Cadastro_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Distribuidora.TabIndex = 7
        Me.Btn_Cadastro_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Distribuidora, "Cadastro")
        Me.Btn_Cadastro_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Barramento
        '
        Me.Btn_Reg_Pri_Situacao_Barramento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Barramento.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Situacao_Barramento.Name = "Btn_Reg_Pri_Situacao_Barramento"
        Me.Btn_Reg_Pri_Situacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Barramento.TabIndex = 33
        Me.Btn_Reg_Pri_Situacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Barramento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Enabled = False
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 28
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Reg_Ult_Situacao_Barramento
        '
        Me.Btn_Reg_Ult_Situacao_Barramento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Barramento.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Situacao_Barramento.Name = "Btn_Reg_Ult_Situacao_Barramento"
        Me.Btn_Reg_Ult_Situacao_Barramento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Barramento.TabIndex = 36
        Me.Btn_Reg_Ult_Situacao_Barramento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Barramento, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Barramento.UseVisualStyleBackColor = True
        '
        'Txt_Ds_Subestacao
        '
        Me.Txt_Ds_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Subestacao.Enabled = False
        Me.Txt_Ds_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Subestacao.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Subestacao.MaxLength = 255
        Me.Txt_Ds_Subestacao.Name = "Txt_Ds_Subestacao"
        Me.Txt_Ds_Subestacao.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Subestacao.TabIndex = 19
        Me.Txt_Ds_Subestacao.TabStop = False
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 41
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Cadastro_Proprietario
        '
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 27
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 44
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Distribuidora
        '
        Me.Btn_Reg_Pri_Distribuidora.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Distribuidora.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Distribuidora.Name = "Btn_Reg_Pri_Distribuidora"
        Me.Btn_Reg_Pri_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Distribuidora.TabIndex = 3
        Me.Btn_Reg_Pri_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Distribuidora, "Primeiro Registro")
        Me.Btn_Reg_Pri_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 45
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Proprietario
        '
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 24
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 42
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Lbl_Subestacao
        '
        Me.Lbl_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Subestacao.AutoSize = True
        Me.Lbl_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Subestacao.Location = New System.Drawing.Point(7, 40)
        Me.Lbl_Subestacao.Name = "Lbl_Subestacao"
        Me.Lbl_Subestacao.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Subestacao.TabIndex = 10
        Me.Lbl_Subestacao.Text = "Subestação:"
        Me.Lbl_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 47
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Proprietario
        '
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 25
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 43
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Distribuidora
        '
        Me.Btn_Reg_Ant_Distribuidora.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Distribuidora.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Distribuidora.Name = "Btn_Reg_Ant_Distribuidora"
        Me.Btn_Reg_Ant_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Distribuidora.TabIndex = 4
        Me.Btn_Reg_Ant_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Distribuidora, "Registro Anterior")
        Me.Btn_Reg_Ant_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 46
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Proprietario
        '
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 23
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(7, 127)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 40
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Subestacao
        '
        Me.Txt_Sg_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Subestacao.Enabled = False
        Me.Txt_Sg_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Subestacao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Subestacao.MaxLength = 20
        Me.Txt_Sg_Subestacao.Name = "Txt_Sg_Subestacao"
        Me.Txt_Sg_Subestacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Subestacao.TabIndex = 18
        Me.Txt_Sg_Subestacao.TabStop = False
        Me.Txt_Sg_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Enabled = False
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(419, 123)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Regiao.TabIndex = 49
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Btn_Reg_Ult_Proprietario
        '
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 26
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Enabled = False
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(380, 123)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 48
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Subestacao
        '
        Me.Btn_Reg_Ult_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Subestacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Subestacao.Name = "Btn_Reg_Ult_Subestacao"
        Me.Btn_Reg_Ult_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Subestacao.TabIndex = 16
        Me.Btn_Reg_Ult_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Subestacao
        '
        Me.Btn_Cadastro_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Subestacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Subestacao.Name = "Btn_Cadastro_Subestacao"
        Me.Btn_Cadastro_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Subestacao.TabIndex = 17
        Me.Btn_Cadastro_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Subestacao
        '
        Me.Btn_Reg_Pri_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Subestacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Subestacao.Name = "Btn_Reg_Pri_Subestacao"
        Me.Btn_Reg_Pri_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Subestacao.TabIndex = 13
        Me.Btn_Reg_Pri_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Subestacao
        '
        Me.Btn_Reg_Ant_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Subestacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Subestacao.Name = "Btn_Reg_Ant_Subestacao"
        Me.Btn_Reg_Ant_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Subestacao.TabIndex = 14
        Me.Btn_Reg_Ant_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Subestacao
        '
        Me.Btn_Reg_Prox_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Subestacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Subestacao.Name = "Btn_Reg_Prox_Subestacao"
        Me.Btn_Reg_Prox_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Subestacao.TabIndex = 15
        Me.Btn_Reg_Prox_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Subestacao.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_Outros
        '
        Me.Tcl_Dados_Tpg_Outros.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Sg_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Instalacao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Vl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Lbl_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Ds_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Txt_Id_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Tensao)
        Me.Tcl_Dados_Tpg_Outros.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Outros.Name = "Tcl_Dados_Tpg_Outros"
        Me.Tcl_Dados_Tpg_Outros.Size = New System.Drawing.Size(948, 151)
        Me.Tcl_Dados_Tpg_Outros.TabIndex = 2
        Me.Tcl_Dados_Tpg_Outros.Text = "Outros"
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Instalacao
        '
        Me.Txt_Sg_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Instalacao.Enabled = False
        Me.Txt_Sg_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Instalacao.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Tipo_Instalacao.MaxLength = 15
        Me.Txt_Sg_Tipo_Instalacao.Name = "Txt_Sg_Tipo_Instalacao"
        Me.Txt_Sg_Tipo_Instalacao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Tipo_Instalacao.TabIndex = 28
        Me.Txt_Sg_Tipo_Instalacao.TabStop = False
        Me.Txt_Sg_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Instalacao
        '
        Me.Lbl_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Instalacao.AutoSize = True
        Me.Lbl_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Instalacao.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Tipo_Instalacao.Name = "Lbl_Tipo_Instalacao"
        Me.Lbl_Tipo_Instalacao.Size = New System.Drawing.Size(89, 15)
        Me.Lbl_Tipo_Instalacao.TabIndex = 20
        Me.Lbl_Tipo_Instalacao.Text = "Tipo Instalação:"
        Me.Lbl_Tipo_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Instalacao
        '
        Me.Txt_Ds_Tipo_Instalacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Instalacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Instalacao.Enabled = False
        Me.Txt_Ds_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Instalacao.Location = New System.Drawing.Point(487, 36)
        Me.Txt_Ds_Tipo_Instalacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Instalacao.Name = "Txt_Ds_Tipo_Instalacao"
        Me.Txt_Ds_Tipo_Instalacao.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Instalacao.TabIndex = 29
        Me.Txt_Ds_Tipo_Instalacao.TabStop = False
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 22
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Instalacao
        '
        Me.Txt_Id_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Instalacao.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Tipo_Instalacao.MaxLength = 20
        Me.Txt_Id_Tipo_Instalacao.Name = "Txt_Id_Tipo_Instalacao"
        Me.Txt_Id_Tipo_Instalacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Instalacao.TabIndex = 21
        Me.Txt_Id_Tipo_Instalacao.Text = "0"
        Me.Txt_Id_Tipo_Instalacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Vl_Tipo_Classe_Tensao
        '
        Me.Txt_Vl_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Classe_Tensao.Enabled = False
        Me.Txt_Vl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Vl_Tipo_Classe_Tensao.MaxLength = 18
        Me.Txt_Vl_Tipo_Classe_Tensao.Name = "Txt_Vl_Tipo_Classe_Tensao"
        Me.Txt_Vl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Classe_Tensao.TabIndex = 8
        Me.Txt_Vl_Tipo_Classe_Tensao.TabStop = False
        Me.Txt_Vl_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Classe_Tensao
        '
        Me.Lbl_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Classe_Tensao.AutoSize = True
        Me.Lbl_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Classe_Tensao.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Tipo_Classe_Tensao.Name = "Lbl_Tipo_Classe_Tensao"
        Me.Lbl_Tipo_Classe_Tensao.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_Tipo_Classe_Tensao.TabIndex = 0
        Me.Lbl_Tipo_Classe_Tensao.Text = "Classe Tensão:"
        Me.Lbl_Tipo_Classe_Tensao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Classe_Tensao
        '
        Me.Txt_Ds_Tipo_Classe_Tensao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Classe_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Classe_Tensao.Enabled = False
        Me.Txt_Ds_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Classe_Tensao.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Tipo_Classe_Tensao.MaxLength = 255
        Me.Txt_Ds_Tipo_Classe_Tensao.Name = "Txt_Ds_Tipo_Classe_Tensao"
        Me.Txt_Ds_Tipo_Classe_Tensao.Size = New System.Drawing.Size(455, 23)
        Me.Txt_Ds_Tipo_Classe_Tensao.TabIndex = 9
        Me.Txt_Ds_Tipo_Classe_Tensao.TabStop = False
        '
        'Txt_Id_Tipo_Classe_Tensao
        '
        Me.Txt_Id_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Classe_Tensao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Classe_Tensao.MaxLength = 20
        Me.Txt_Id_Tipo_Classe_Tensao.Name = "Txt_Id_Tipo_Classe_Tensao"
        Me.Txt_Id_Tipo_Classe_Tensao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Classe_Tensao.TabIndex = 1
        Me.Txt_Id_Tipo_Classe_Tensao.Text = "0"
        Me.Txt_Id_Tipo_Classe_Tensao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Reg_Ult_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Name = "Btn_Reg_Ult_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Name = "Btn_Reg_Pri_Tipo_Classe_Tensao"
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Name = "Btn_Reg_Prox_Tipo_Classe_Tensao"
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Name = "Btn_Reg_Ant_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Classe_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Classe_Tensao
        '
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Name = "Btn_Cadastro_Tipo_Classe_Tensao"
        Me.Btn_Cadastro_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Classe_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Classe_Tensao
        '
        Me.Btn_Localiza_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Tensao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Classe_Tensao.Name = "Btn_Localiza_Tipo_Classe_Tensao"
        Me.Btn_Localiza_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Tcl_Dados_Tpg_MCPSE
        '
        Me.Tcl_Dados_Tpg_MCPSE.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_MCPSE.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_MCPSE.Name = "Tcl_Dados_Tpg_MCPSE"
        Me.Tcl_Dados_Tpg_MCPSE.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_MCPSE.Size = New System.Drawing.Size(948, 151)
        Me.Tcl_Dados_Tpg_MCPSE.TabIndex = 3
        Me.Tcl_Dados_Tpg_MCPSE.Text = "Contábil"
        '
        'Gbx_Dados_Impedancia_Positiva
        '
        Me.Gbx_Dados_Impedancia_Positiva.Controls.Add(Me.Txt_Vl_Z_X1)
        Me.Gbx_Dados_Impedancia_Positiva.Controls.Add(Me.Lbl_Vl_Z_X1)
        Me.Gbx_Dados_Impedancia_Positiva.Controls.Add(Me.Txt_Vl_Z_R1)
        Me.Gbx_Dados_Impedancia_Positiva.Controls.Add(Me.Lbl_Vl_Z_R1)
        Me.Gbx_Dados_Impedancia_Positiva.Location = New System.Drawing.Point(7, 330)
        Me.Gbx_Dados_Impedancia_Positiva.Name = "Gbx_Dados_Impedancia_Positiva"
        Me.Gbx_Dados_Impedancia_Positiva.Size = New System.Drawing.Size(429, 53)
        Me.Gbx_Dados_Impedancia_Positiva.TabIndex = 3
        Me.Gbx_Dados_Impedancia_Positiva.TabStop = False
        Me.Gbx_Dados_Impedancia_Positiva.Text = "Impedância Positiva Omega"
        '
        'Txt_Vl_Z_X1
        '
        Me.Txt_Vl_Z_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Z_X1.Location = New System.Drawing.Point(292, 22)
        Me.Txt_Vl_Z_X1.MaxLength = 20
        Me.Txt_Vl_Z_X1.Name = "Txt_Vl_Z_X1"
        Me.Txt_Vl_Z_X1.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Vl_Z_X1.TabIndex = 3
        Me.Txt_Vl_Z_X1.Text = "0,00000"
        Me.Txt_Vl_Z_X1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Z_X1
        '
        Me.Lbl_Vl_Z_X1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Z_X1.AutoSize = True
        Me.Lbl_Vl_Z_X1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Z_X1.Location = New System.Drawing.Point(225, 26)
        Me.Lbl_Vl_Z_X1.Name = "Lbl_Vl_Z_X1"
        Me.Lbl_Vl_Z_X1.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_Z_X1.TabIndex = 2
        Me.Lbl_Vl_Z_X1.Text = "Reatância:"
        Me.Lbl_Vl_Z_X1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Z_R1
        '
        Me.Txt_Vl_Z_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Z_R1.Location = New System.Drawing.Point(100, 22)
        Me.Txt_Vl_Z_R1.MaxLength = 20
        Me.Txt_Vl_Z_R1.Name = "Txt_Vl_Z_R1"
        Me.Txt_Vl_Z_R1.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Vl_Z_R1.TabIndex = 1
        Me.Txt_Vl_Z_R1.Text = "0,00000"
        Me.Txt_Vl_Z_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Z_R1
        '
        Me.Lbl_Vl_Z_R1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Z_R1.AutoSize = True
        Me.Lbl_Vl_Z_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Z_R1.Location = New System.Drawing.Point(10, 26)
        Me.Lbl_Vl_Z_R1.Name = "Lbl_Vl_Z_R1"
        Me.Lbl_Vl_Z_R1.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Vl_Z_R1.TabIndex = 0
        Me.Lbl_Vl_Z_R1.Text = "Resistência::"
        Me.Lbl_Vl_Z_R1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Dados_Impedancia_Zero
        '
        Me.Gbx_Dados_Impedancia_Zero.Controls.Add(Me.Txt_Vl_Z_X0)
        Me.Gbx_Dados_Impedancia_Zero.Controls.Add(Me.Lbl_Vl_Z_X0)
        Me.Gbx_Dados_Impedancia_Zero.Controls.Add(Me.Txt_Vl_Z_R0)
        Me.Gbx_Dados_Impedancia_Zero.Controls.Add(Me.Lbl_Vl_Z_R0)
        Me.Gbx_Dados_Impedancia_Zero.Location = New System.Drawing.Point(534, 330)
        Me.Gbx_Dados_Impedancia_Zero.Name = "Gbx_Dados_Impedancia_Zero"
        Me.Gbx_Dados_Impedancia_Zero.Size = New System.Drawing.Size(429, 53)
        Me.Gbx_Dados_Impedancia_Zero.TabIndex = 4
        Me.Gbx_Dados_Impedancia_Zero.TabStop = False
        Me.Gbx_Dados_Impedancia_Zero.Text = "Impedância Zero Omega"
        '
        'Txt_Vl_Z_X0
        '
        Me.Txt_Vl_Z_X0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Z_X0.Location = New System.Drawing.Point(292, 22)
        Me.Txt_Vl_Z_X0.MaxLength = 20
        Me.Txt_Vl_Z_X0.Name = "Txt_Vl_Z_X0"
        Me.Txt_Vl_Z_X0.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Vl_Z_X0.TabIndex = 3
        Me.Txt_Vl_Z_X0.Text = "0,00000"
        Me.Txt_Vl_Z_X0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Z_X0
        '
        Me.Lbl_Vl_Z_X0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Z_X0.AutoSize = True
        Me.Lbl_Vl_Z_X0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Z_X0.Location = New System.Drawing.Point(225, 26)
        Me.Lbl_Vl_Z_X0.Name = "Lbl_Vl_Z_X0"
        Me.Lbl_Vl_Z_X0.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Vl_Z_X0.TabIndex = 2
        Me.Lbl_Vl_Z_X0.Text = "Reatância:"
        Me.Lbl_Vl_Z_X0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Vl_Z_R0
        '
        Me.Txt_Vl_Z_R0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Z_R0.Location = New System.Drawing.Point(100, 22)
        Me.Txt_Vl_Z_R0.MaxLength = 20
        Me.Txt_Vl_Z_R0.Name = "Txt_Vl_Z_R0"
        Me.Txt_Vl_Z_R0.Size = New System.Drawing.Size(117, 23)
        Me.Txt_Vl_Z_R0.TabIndex = 1
        Me.Txt_Vl_Z_R0.Text = "0,00000"
        Me.Txt_Vl_Z_R0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Vl_Z_R0
        '
        Me.Lbl_Vl_Z_R0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Vl_Z_R0.AutoSize = True
        Me.Lbl_Vl_Z_R0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vl_Z_R0.Location = New System.Drawing.Point(10, 26)
        Me.Lbl_Vl_Z_R0.Name = "Lbl_Vl_Z_R0"
        Me.Lbl_Vl_Z_R0.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Vl_Z_R0.TabIndex = 0
        Me.Lbl_Vl_Z_R0.Text = "Resistência:"
        Me.Lbl_Vl_Z_R0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Frm_Cadastro_Barramento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 406)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Controls.Add(Me.Gbx_Dados_Impedancia_Positiva)
        Me.Controls.Add(Me.Gbx_Dados_Impedancia_Zero)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Barramento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Barramento"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Principal.PerformLayout()
        Me.Tcl_Dados_Tpg_Localizacao.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Localizacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Outros.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Outros.PerformLayout()
        Me.Gbx_Dados_Impedancia_Positiva.ResumeLayout(False)
        Me.Gbx_Dados_Impedancia_Positiva.PerformLayout()
        Me.Gbx_Dados_Impedancia_Zero.ResumeLayout(False)
        Me.Gbx_Dados_Impedancia_Zero.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
