Partial Class Frm_Cadastro_Subestacao
    Inherits System.Windows.Forms.Form

    'AVISO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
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
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Barramento = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Alimentador = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Situacao_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_R1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Uso_Mutuo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Situacao_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Subestacao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Lbl_Conjunto_Eletrico = New System.Windows.Forms.Label()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Cidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Uf = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Logradouro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Bairro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Cep_Distrito = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Cep_Logradouro = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Distrito = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Cidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Logradouro = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Bairro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Distrito = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Cidade = New System.Windows.Forms.Label()
        Me.Lbl_Cep_Bairro = New System.Windows.Forms.Label()
        Me.Lbl_Posicao = New System.Windows.Forms.Label()
        Me.Txt_Posicao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao, Me.Tsp_Barra_Opcoes_Tsb_Barramento, Me.Tsp_Barra_Opcoes_Tsb_Alimentador})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(974, 54)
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
        'Tsp_Barra_Opcoes_Tsb_Barramento
        '
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.Image = My.Resources.Resources.Barramento32x32
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.Name = "Tsp_Barra_Opcoes_Tsb_Barramento"
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.Text = "Barr."
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Barramento.ToolTipText = "Consumidores"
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
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 389)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(974, 22)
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
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Situacao_Subestacao
        '
        Me.Btn_Reg_Ult_Situacao_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Subestacao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Situacao_Subestacao.Name = "Btn_Reg_Ult_Situacao_Subestacao"
        Me.Btn_Reg_Ult_Situacao_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Subestacao.TabIndex = 26
        Me.Btn_Reg_Ult_Situacao_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Subestacao
        '
        Me.Btn_Reg_Pri_Situacao_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Subestacao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Situacao_Subestacao.Name = "Btn_Reg_Pri_Situacao_Subestacao"
        Me.Btn_Reg_Pri_Situacao_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Subestacao.TabIndex = 23
        Me.Btn_Reg_Pri_Situacao_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Subestacao
        '
        Me.Btn_Reg_Prox_Situacao_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Subestacao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Situacao_Subestacao.Name = "Btn_Reg_Prox_Situacao_Subestacao"
        Me.Btn_Reg_Prox_Situacao_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Subestacao.TabIndex = 25
        Me.Btn_Reg_Prox_Situacao_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Subestacao
        '
        Me.Btn_Reg_Ant_Situacao_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Subestacao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Situacao_Subestacao.Name = "Btn_Reg_Ant_Situacao_Subestacao"
        Me.Btn_Reg_Ant_Situacao_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Subestacao.TabIndex = 24
        Me.Btn_Reg_Ant_Situacao_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Subestacao
        '
        Me.Btn_Cadastro_Situacao_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Subestacao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Situacao_Subestacao.Name = "Btn_Cadastro_Situacao_Subestacao"
        Me.Btn_Cadastro_Situacao_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Subestacao.TabIndex = 27
        Me.Btn_Cadastro_Situacao_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Situacao_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Subestacao
        '
        Me.Btn_Localiza_Situacao_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Subestacao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Situacao_Subestacao.Name = "Btn_Localiza_Situacao_Subestacao"
        Me.Btn_Localiza_Situacao_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Subestacao.TabIndex = 22
        Me.Btn_Localiza_Situacao_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Subestacao, "Localiza")
        Me.Btn_Localiza_Situacao_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Proprietario
        '
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 16
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Proprietario
        '
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 13
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Proprietario
        '
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 15
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Proprietario
        '
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 14
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Proprietario
        '
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 17
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Proprietario
        '
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 12
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Subestacao
        '
        Me.Btn_Reg_Ult_Tipo_Subestacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Subestacao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Subestacao.Name = "Btn_Reg_Ult_Tipo_Subestacao"
        Me.Btn_Reg_Ult_Tipo_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Subestacao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Subestacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Subestacao
        '
        Me.Btn_Reg_Pri_Tipo_Subestacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Subestacao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Subestacao.Name = "Btn_Reg_Pri_Tipo_Subestacao"
        Me.Btn_Reg_Pri_Tipo_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Subestacao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Subestacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Subestacao
        '
        Me.Btn_Reg_Prox_Tipo_Subestacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Subestacao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Subestacao.Name = "Btn_Reg_Prox_Tipo_Subestacao"
        Me.Btn_Reg_Prox_Tipo_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Subestacao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Subestacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Subestacao
        '
        Me.Btn_Reg_Ant_Tipo_Subestacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Subestacao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Subestacao.Name = "Btn_Reg_Ant_Tipo_Subestacao"
        Me.Btn_Reg_Ant_Tipo_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Subestacao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Subestacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Subestacao
        '
        Me.Btn_Cadastro_Tipo_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Subestacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Subestacao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Subestacao.Name = "Btn_Cadastro_Tipo_Subestacao"
        Me.Btn_Cadastro_Tipo_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Subestacao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Subestacao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Subestacao
        '
        Me.Btn_Localiza_Tipo_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Subestacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Subestacao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Subestacao.Name = "Btn_Localiza_Tipo_Subestacao"
        Me.Btn_Localiza_Tipo_Subestacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Subestacao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Subestacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Subestacao, "Localiza")
        Me.Btn_Localiza_Tipo_Subestacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Logradouro
        '
        Me.Btn_Reg_Ult_Cep_Logradouro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Logradouro.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Cep_Logradouro.Name = "Btn_Reg_Ult_Cep_Logradouro"
        Me.Btn_Reg_Ult_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Logradouro.TabIndex = 53
        Me.Btn_Reg_Ult_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Logradouro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Logradouro
        '
        Me.Btn_Reg_Pri_Cep_Logradouro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Logradouro.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Cep_Logradouro.Name = "Btn_Reg_Pri_Cep_Logradouro"
        Me.Btn_Reg_Pri_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Logradouro.TabIndex = 50
        Me.Btn_Reg_Pri_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Logradouro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Logradouro
        '
        Me.Btn_Reg_Prox_Cep_Logradouro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Logradouro.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Cep_Logradouro.Name = "Btn_Reg_Prox_Cep_Logradouro"
        Me.Btn_Reg_Prox_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Logradouro.TabIndex = 52
        Me.Btn_Reg_Prox_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Logradouro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Uf
        '
        Me.Btn_Localiza_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Uf.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Uf.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Cep_Uf.Name = "Btn_Localiza_Cep_Uf"
        Me.Btn_Localiza_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Uf.TabIndex = 12
        Me.Btn_Localiza_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Uf, "Localiza")
        Me.Btn_Localiza_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Logradouro
        '
        Me.Btn_Reg_Ant_Cep_Logradouro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Logradouro.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Cep_Logradouro.Name = "Btn_Reg_Ant_Cep_Logradouro"
        Me.Btn_Reg_Ant_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Logradouro.TabIndex = 51
        Me.Btn_Reg_Ant_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Logradouro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Logradouro
        '
        Me.Btn_Cadastro_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Logradouro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Logradouro.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Cep_Logradouro.Name = "Btn_Cadastro_Cep_Logradouro"
        Me.Btn_Cadastro_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Logradouro.TabIndex = 54
        Me.Btn_Cadastro_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Logradouro, "Cadastro")
        Me.Btn_Cadastro_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Distrito
        '
        Me.Btn_Cadastro_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Distrito.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Distrito.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Cep_Distrito.Name = "Btn_Cadastro_Cep_Distrito"
        Me.Btn_Cadastro_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Distrito.TabIndex = 36
        Me.Btn_Cadastro_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Distrito, "Cadastro")
        Me.Btn_Cadastro_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Uf
        '
        Me.Btn_Cadastro_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Uf.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Uf.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Cep_Uf.Name = "Btn_Cadastro_Cep_Uf"
        Me.Btn_Cadastro_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Uf.TabIndex = 17
        Me.Btn_Cadastro_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Uf, "Cadastro")
        Me.Btn_Cadastro_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Distrito
        '
        Me.Btn_Reg_Ant_Cep_Distrito.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Distrito.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Cep_Distrito.Name = "Btn_Reg_Ant_Cep_Distrito"
        Me.Btn_Reg_Ant_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Distrito.TabIndex = 33
        Me.Btn_Reg_Ant_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Distrito, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Bairro
        '
        Me.Btn_Cadastro_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Bairro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Bairro.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Cep_Bairro.Name = "Btn_Cadastro_Cep_Bairro"
        Me.Btn_Cadastro_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Bairro.TabIndex = 45
        Me.Btn_Cadastro_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Bairro, "Cadastro")
        Me.Btn_Cadastro_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Distrito
        '
        Me.Btn_Localiza_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Distrito.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Distrito.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Cep_Distrito.Name = "Btn_Localiza_Cep_Distrito"
        Me.Btn_Localiza_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Distrito.TabIndex = 31
        Me.Btn_Localiza_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Distrito, "Localiza")
        Me.Btn_Localiza_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Cidade
        '
        Me.Btn_Cadastro_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Cidade.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Cidade.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Cep_Cidade.Name = "Btn_Cadastro_Cep_Cidade"
        Me.Btn_Cadastro_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Cidade.TabIndex = 27
        Me.Btn_Cadastro_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Cidade, "Cadastro")
        Me.Btn_Cadastro_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Logradouro
        '
        Me.Btn_Localiza_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Logradouro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Logradouro.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Cep_Logradouro.Name = "Btn_Localiza_Cep_Logradouro"
        Me.Btn_Localiza_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Logradouro.TabIndex = 49
        Me.Btn_Localiza_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Logradouro, "Localiza")
        Me.Btn_Localiza_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Cidade
        '
        Me.Btn_Reg_Ant_Cep_Cidade.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Cidade.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Cep_Cidade.Name = "Btn_Reg_Ant_Cep_Cidade"
        Me.Btn_Reg_Ant_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Cidade.TabIndex = 24
        Me.Btn_Reg_Ant_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Cidade, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Distrito
        '
        Me.Btn_Reg_Prox_Cep_Distrito.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Distrito.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Cep_Distrito.Name = "Btn_Reg_Prox_Cep_Distrito"
        Me.Btn_Reg_Prox_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Distrito.TabIndex = 34
        Me.Btn_Reg_Prox_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Distrito, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Bairro
        '
        Me.Btn_Reg_Ant_Cep_Bairro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Bairro.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Cep_Bairro.Name = "Btn_Reg_Ant_Cep_Bairro"
        Me.Btn_Reg_Ant_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Bairro.TabIndex = 42
        Me.Btn_Reg_Ant_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Bairro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Uf
        '
        Me.Btn_Reg_Ant_Cep_Uf.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Uf.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Cep_Uf.Name = "Btn_Reg_Ant_Cep_Uf"
        Me.Btn_Reg_Ant_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Uf.TabIndex = 14
        Me.Btn_Reg_Ant_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Uf, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Cidade
        '
        Me.Btn_Localiza_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Cidade.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Cidade.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Cep_Cidade.Name = "Btn_Localiza_Cep_Cidade"
        Me.Btn_Localiza_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Cidade.TabIndex = 22
        Me.Btn_Localiza_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Cidade, "Localiza")
        Me.Btn_Localiza_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Cidade
        '
        Me.Btn_Reg_Prox_Cep_Cidade.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Cidade.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Cep_Cidade.Name = "Btn_Reg_Prox_Cep_Cidade"
        Me.Btn_Reg_Prox_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Cidade.TabIndex = 25
        Me.Btn_Reg_Prox_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Cidade, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Distrito
        '
        Me.Btn_Reg_Pri_Cep_Distrito.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Distrito.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Cep_Distrito.Name = "Btn_Reg_Pri_Cep_Distrito"
        Me.Btn_Reg_Pri_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Distrito.TabIndex = 32
        Me.Btn_Reg_Pri_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Distrito, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Bairro
        '
        Me.Btn_Reg_Prox_Cep_Bairro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Bairro.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Cep_Bairro.Name = "Btn_Reg_Prox_Cep_Bairro"
        Me.Btn_Reg_Prox_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Bairro.TabIndex = 43
        Me.Btn_Reg_Prox_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Bairro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Uf
        '
        Me.Btn_Reg_Prox_Cep_Uf.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Uf.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Cep_Uf.Name = "Btn_Reg_Prox_Cep_Uf"
        Me.Btn_Reg_Prox_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Uf.TabIndex = 15
        Me.Btn_Reg_Prox_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Uf, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Cep_Bairro
        '
        Me.Btn_Localiza_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Bairro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Bairro.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Cep_Bairro.Name = "Btn_Localiza_Cep_Bairro"
        Me.Btn_Localiza_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Bairro.TabIndex = 40
        Me.Btn_Localiza_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Bairro, "Localiza")
        Me.Btn_Localiza_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Cidade
        '
        Me.Btn_Reg_Pri_Cep_Cidade.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Cidade.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Cep_Cidade.Name = "Btn_Reg_Pri_Cep_Cidade"
        Me.Btn_Reg_Pri_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Cidade.TabIndex = 23
        Me.Btn_Reg_Pri_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Cidade, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Distrito
        '
        Me.Btn_Reg_Ult_Cep_Distrito.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Distrito.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Cep_Distrito.Name = "Btn_Reg_Ult_Cep_Distrito"
        Me.Btn_Reg_Ult_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Distrito.TabIndex = 35
        Me.Btn_Reg_Ult_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Distrito, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Bairro
        '
        Me.Btn_Reg_Pri_Cep_Bairro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Bairro.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Cep_Bairro.Name = "Btn_Reg_Pri_Cep_Bairro"
        Me.Btn_Reg_Pri_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Bairro.TabIndex = 41
        Me.Btn_Reg_Pri_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Bairro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Uf
        '
        Me.Btn_Reg_Pri_Cep_Uf.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Uf.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Cep_Uf.Name = "Btn_Reg_Pri_Cep_Uf"
        Me.Btn_Reg_Pri_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Uf.TabIndex = 13
        Me.Btn_Reg_Pri_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Uf, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Uf
        '
        Me.Btn_Reg_Ult_Cep_Uf.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Uf.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Cep_Uf.Name = "Btn_Reg_Ult_Cep_Uf"
        Me.Btn_Reg_Ult_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Uf.TabIndex = 16
        Me.Btn_Reg_Ult_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Uf, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Cidade
        '
        Me.Btn_Reg_Ult_Cep_Cidade.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Cidade.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Cep_Cidade.Name = "Btn_Reg_Ult_Cep_Cidade"
        Me.Btn_Reg_Ult_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Cidade.TabIndex = 26
        Me.Btn_Reg_Ult_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Cidade, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Bairro
        '
        Me.Btn_Reg_Ult_Cep_Bairro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Bairro.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Cep_Bairro.Name = "Btn_Reg_Ult_Cep_Bairro"
        Me.Btn_Reg_Ult_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Bairro.TabIndex = 44
        Me.Btn_Reg_Ult_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Bairro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Conjunto_Eletrico
        '
        Me.Btn_Localiza_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Conjunto_Eletrico.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Conjunto_Eletrico.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Conjunto_Eletrico.Name = "Btn_Localiza_Conjunto_Eletrico"
        Me.Btn_Localiza_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Conjunto_Eletrico.TabIndex = 2
        Me.Btn_Localiza_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Conjunto_Eletrico, "Localiza")
        Me.Btn_Localiza_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Conjunto_Eletrico
        '
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Name = "Btn_Reg_Pri_Conjunto_Eletrico"
        Me.Btn_Reg_Pri_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabIndex = 3
        Me.Btn_Reg_Pri_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Conjunto_Eletrico, "Primeiro Registro")
        Me.Btn_Reg_Pri_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Name = "Btn_Reg_Ant_Conjunto_Eletrico"
        Me.Btn_Reg_Ant_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabIndex = 4
        Me.Btn_Reg_Ant_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Conjunto_Eletrico, "Registro Anterior")
        Me.Btn_Reg_Ant_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Conjunto_Eletrico
        '
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Name = "Btn_Reg_Prox_Conjunto_Eletrico"
        Me.Btn_Reg_Prox_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabIndex = 5
        Me.Btn_Reg_Prox_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Conjunto_Eletrico, "Próximo Registro")
        Me.Btn_Reg_Prox_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Conjunto_Eletrico
        '
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Name = "Btn_Reg_Ult_Conjunto_Eletrico"
        Me.Btn_Reg_Ult_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabIndex = 6
        Me.Btn_Reg_Ult_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Conjunto_Eletrico, "Último Registro")
        Me.Btn_Reg_Ult_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Conjunto_Eletrico
        '
        Me.Btn_Cadastro_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Conjunto_Eletrico.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Conjunto_Eletrico.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Conjunto_Eletrico.Name = "Btn_Cadastro_Conjunto_Eletrico"
        Me.Btn_Cadastro_Conjunto_Eletrico.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Conjunto_Eletrico.TabIndex = 7
        Me.Btn_Cadastro_Conjunto_Eletrico.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Conjunto_Eletrico, "Cadastro")
        Me.Btn_Cadastro_Conjunto_Eletrico.UseVisualStyleBackColor = True
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Txt_Vl_R1)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Qt_Uso_Mutuo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Distribuidora)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(7, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(960, 109)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados da Subestação"
        '
        'Txt_Vl_R1
        '
        Me.Txt_Vl_R1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R1.Location = New System.Drawing.Point(642, 20)
        Me.Txt_Vl_R1.MaxLength = 20
        Me.Txt_Vl_R1.Name = "Txt_Vl_R1"
        Me.Txt_Vl_R1.Size = New System.Drawing.Size(162, 23)
        Me.Txt_Vl_R1.TabIndex = 5
        Me.Txt_Vl_R1.Text = "0,00000"
        Me.Txt_Vl_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qt_Uso_Mutuo
        '
        Me.Lbl_Qt_Uso_Mutuo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Uso_Mutuo.AutoSize = True
        Me.Lbl_Qt_Uso_Mutuo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Uso_Mutuo.Location = New System.Drawing.Point(481, 24)
        Me.Lbl_Qt_Uso_Mutuo.Name = "Lbl_Qt_Uso_Mutuo"
        Me.Lbl_Qt_Uso_Mutuo.Size = New System.Drawing.Size(155, 15)
        Me.Lbl_Qt_Uso_Mutuo.TabIndex = 4
        Me.Lbl_Qt_Uso_Mutuo.Text = "Resistência de malha Ohms:"
        Me.Lbl_Qt_Uso_Mutuo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Distribuidora
        '
        Me.Txt_Ds_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Distribuidora.Enabled = False
        Me.Txt_Ds_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Distribuidora.Location = New System.Drawing.Point(317, 78)
        Me.Txt_Ds_Distribuidora.MaxLength = 255
        Me.Txt_Ds_Distribuidora.Name = "Txt_Ds_Distribuidora"
        Me.Txt_Ds_Distribuidora.Size = New System.Drawing.Size(630, 23)
        Me.Txt_Ds_Distribuidora.TabIndex = 12
        Me.Txt_Ds_Distribuidora.TabStop = False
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
        Me.Chk_Ativo.TabIndex = 6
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
        Me.Txt_Descricao.TabIndex = 8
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
        Me.Lbl_Descricao.TabIndex = 7
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Distribuidora
        '
        Me.Lbl_Distribuidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Distribuidora.AutoSize = True
        Me.Lbl_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Distribuidora.Location = New System.Drawing.Point(6, 81)
        Me.Lbl_Distribuidora.Name = "Lbl_Distribuidora"
        Me.Lbl_Distribuidora.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Distribuidora.TabIndex = 9
        Me.Lbl_Distribuidora.Text = "Distrib.:"
        Me.Lbl_Distribuidora.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Txt_Sg_Distribuidora
        '
        Me.Txt_Sg_Distribuidora.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Distribuidora.Enabled = False
        Me.Txt_Sg_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Distribuidora.Location = New System.Drawing.Point(148, 78)
        Me.Txt_Sg_Distribuidora.MaxLength = 30
        Me.Txt_Sg_Distribuidora.Name = "Txt_Sg_Distribuidora"
        Me.Txt_Sg_Distribuidora.Size = New System.Drawing.Size(163, 23)
        Me.Txt_Sg_Distribuidora.TabIndex = 11
        Me.Txt_Sg_Distribuidora.TabStop = False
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
        'Txt_Id_Distribuidora
        '
        Me.Txt_Id_Distribuidora.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Distribuidora.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Distribuidora.MaxLength = 20
        Me.Txt_Id_Distribuidora.Name = "Txt_Id_Distribuidora"
        Me.Txt_Id_Distribuidora.ReadOnly = True
        Me.Txt_Id_Distribuidora.Size = New System.Drawing.Size(68, 23)
        Me.Txt_Id_Distribuidora.TabIndex = 10
        Me.Txt_Id_Distribuidora.TabStop = False
        Me.Txt_Id_Distribuidora.Text = "0"
        Me.Txt_Id_Distribuidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Tcl_Dados.Location = New System.Drawing.Point(7, 172)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(960, 211)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Posicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Posicao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Situacao_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Proprietario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Subestacao)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(952, 183)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Txt_Sg_Situacao_Subestacao
        '
        Me.Txt_Sg_Situacao_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Subestacao.Enabled = False
        Me.Txt_Sg_Situacao_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Subestacao.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Situacao_Subestacao.MaxLength = 2
        Me.Txt_Sg_Situacao_Subestacao.Name = "Txt_Sg_Situacao_Subestacao"
        Me.Txt_Sg_Situacao_Subestacao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Situacao_Subestacao.TabIndex = 28
        Me.Txt_Sg_Situacao_Subestacao.TabStop = False
        Me.Txt_Sg_Situacao_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Situacao_Subestacao
        '
        Me.Txt_Ds_Situacao_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Subestacao.Enabled = False
        Me.Txt_Ds_Situacao_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Subestacao.Location = New System.Drawing.Point(419, 65)
        Me.Txt_Ds_Situacao_Subestacao.MaxLength = 255
        Me.Txt_Ds_Situacao_Subestacao.Name = "Txt_Ds_Situacao_Subestacao"
        Me.Txt_Ds_Situacao_Subestacao.Size = New System.Drawing.Size(523, 23)
        Me.Txt_Ds_Situacao_Subestacao.TabIndex = 29
        Me.Txt_Ds_Situacao_Subestacao.TabStop = False
        '
        'Txt_Id_Situacao_Subestacao
        '
        Me.Txt_Id_Situacao_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Subestacao.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Situacao_Subestacao.MaxLength = 20
        Me.Txt_Id_Situacao_Subestacao.Name = "Txt_Id_Situacao_Subestacao"
        Me.Txt_Id_Situacao_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Subestacao.TabIndex = 21
        Me.Txt_Id_Situacao_Subestacao.Text = "0"
        Me.Txt_Id_Situacao_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Situacao_Subestacao
        '
        Me.Lbl_Situacao_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Situacao_Subestacao.AutoSize = True
        Me.Lbl_Situacao_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Subestacao.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Situacao_Subestacao.Name = "Lbl_Situacao_Subestacao"
        Me.Lbl_Situacao_Subestacao.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Subestacao.TabIndex = 20
        Me.Lbl_Situacao_Subestacao.Text = "Situação:"
        Me.Lbl_Situacao_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Proprietario
        '
        Me.Txt_Sg_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Proprietario.Enabled = False
        Me.Txt_Sg_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Proprietario.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Proprietario.MaxLength = 2
        Me.Txt_Sg_Proprietario.Name = "Txt_Sg_Proprietario"
        Me.Txt_Sg_Proprietario.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Proprietario.TabIndex = 18
        Me.Txt_Sg_Proprietario.TabStop = False
        Me.Txt_Sg_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Proprietario
        '
        Me.Txt_Ds_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Proprietario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Proprietario.Enabled = False
        Me.Txt_Ds_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Proprietario.Location = New System.Drawing.Point(419, 36)
        Me.Txt_Ds_Proprietario.MaxLength = 255
        Me.Txt_Ds_Proprietario.Name = "Txt_Ds_Proprietario"
        Me.Txt_Ds_Proprietario.Size = New System.Drawing.Size(523, 23)
        Me.Txt_Ds_Proprietario.TabIndex = 19
        Me.Txt_Ds_Proprietario.TabStop = False
        '
        'Txt_Id_Proprietario
        '
        Me.Txt_Id_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Proprietario.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Proprietario.MaxLength = 20
        Me.Txt_Id_Proprietario.Name = "Txt_Id_Proprietario"
        Me.Txt_Id_Proprietario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Proprietario.TabIndex = 11
        Me.Txt_Id_Proprietario.Text = "0"
        Me.Txt_Id_Proprietario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Proprietario
        '
        Me.Lbl_Proprietario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Proprietario.AutoSize = True
        Me.Lbl_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Proprietario.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Proprietario.Name = "Lbl_Proprietario"
        Me.Lbl_Proprietario.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Proprietario.TabIndex = 10
        Me.Lbl_Proprietario.Text = "Proprietário:"
        Me.Lbl_Proprietario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sg_Tipo_Subestacao
        '
        Me.Txt_Sg_Tipo_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Subestacao.Enabled = False
        Me.Txt_Sg_Tipo_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Subestacao.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Tipo_Subestacao.MaxLength = 3
        Me.Txt_Sg_Tipo_Subestacao.Name = "Txt_Sg_Tipo_Subestacao"
        Me.Txt_Sg_Tipo_Subestacao.Size = New System.Drawing.Size(40, 23)
        Me.Txt_Sg_Tipo_Subestacao.TabIndex = 8
        Me.Txt_Sg_Tipo_Subestacao.TabStop = False
        Me.Txt_Sg_Tipo_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Subestacao
        '
        Me.Lbl_Tipo_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Subestacao.AutoSize = True
        Me.Lbl_Tipo_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Subestacao.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_Tipo_Subestacao.Name = "Lbl_Tipo_Subestacao"
        Me.Lbl_Tipo_Subestacao.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Subestacao.TabIndex = 0
        Me.Lbl_Tipo_Subestacao.Text = "Tipo:"
        Me.Lbl_Tipo_Subestacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Subestacao
        '
        Me.Txt_Ds_Tipo_Subestacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Subestacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Subestacao.Enabled = False
        Me.Txt_Ds_Tipo_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Subestacao.Location = New System.Drawing.Point(426, 7)
        Me.Txt_Ds_Tipo_Subestacao.MaxLength = 255
        Me.Txt_Ds_Tipo_Subestacao.Name = "Txt_Ds_Tipo_Subestacao"
        Me.Txt_Ds_Tipo_Subestacao.Size = New System.Drawing.Size(516, 23)
        Me.Txt_Ds_Tipo_Subestacao.TabIndex = 9
        Me.Txt_Ds_Tipo_Subestacao.TabStop = False
        '
        'Txt_Id_Tipo_Subestacao
        '
        Me.Txt_Id_Tipo_Subestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Subestacao.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Tipo_Subestacao.MaxLength = 20
        Me.Txt_Id_Tipo_Subestacao.Name = "Txt_Id_Tipo_Subestacao"
        Me.Txt_Id_Tipo_Subestacao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Subestacao.TabIndex = 1
        Me.Txt_Id_Tipo_Subestacao.Text = "0"
        Me.Txt_Id_Tipo_Subestacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Localizacao
        '
        Me.Tcl_Dados_Tpg_Localizacao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Conjunto_Eletrico)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Sg_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Id_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Txt_Ds_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Lbl_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Cadastro_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Logradouro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ant_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Prox_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Localiza_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Distrito)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Pri_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Uf)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Cidade)
        Me.Tcl_Dados_Tpg_Localizacao.Controls.Add(Me.Btn_Reg_Ult_Cep_Bairro)
        Me.Tcl_Dados_Tpg_Localizacao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Localizacao.Name = "Tcl_Dados_Tpg_Localizacao"
        Me.Tcl_Dados_Tpg_Localizacao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Localizacao.Size = New System.Drawing.Size(952, 183)
        Me.Tcl_Dados_Tpg_Localizacao.TabIndex = 1
        Me.Tcl_Dados_Tpg_Localizacao.Text = "Localização"
        '
        'Lbl_Conjunto_Eletrico
        '
        Me.Lbl_Conjunto_Eletrico.AutoSize = True
        Me.Lbl_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Conjunto_Eletrico.Name = "Lbl_Conjunto_Eletrico"
        Me.Lbl_Conjunto_Eletrico.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto_Eletrico.TabIndex = 0
        Me.Lbl_Conjunto_Eletrico.Text = "Conjunto:"
        Me.Lbl_Conjunto_Eletrico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Eletrico.TabIndex = 1
        Me.Txt_Id_Conjunto_Eletrico.Text = "0"
        Me.Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 8
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(487, 7)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(451, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Cep_Uf
        '
        Me.Txt_Sg_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Cep_Uf.Enabled = False
        Me.Txt_Sg_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Cep_Uf.Location = New System.Drawing.Point(380, 36)
        Me.Txt_Sg_Cep_Uf.MaxLength = 2
        Me.Txt_Sg_Cep_Uf.Name = "Txt_Sg_Cep_Uf"
        Me.Txt_Sg_Cep_Uf.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Cep_Uf.TabIndex = 18
        Me.Txt_Sg_Cep_Uf.TabStop = False
        Me.Txt_Sg_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cep_Cidade
        '
        Me.Txt_Ds_Cep_Cidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Cidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Cidade.Enabled = False
        Me.Txt_Ds_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Cidade.Location = New System.Drawing.Point(382, 65)
        Me.Txt_Ds_Cep_Cidade.MaxLength = 255
        Me.Txt_Ds_Cep_Cidade.Name = "Txt_Ds_Cep_Cidade"
        Me.Txt_Ds_Cep_Cidade.Size = New System.Drawing.Size(556, 23)
        Me.Txt_Ds_Cep_Cidade.TabIndex = 28
        Me.Txt_Ds_Cep_Cidade.TabStop = False
        '
        'Lbl_Cep_Uf
        '
        Me.Lbl_Cep_Uf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Uf.AutoSize = True
        Me.Lbl_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Uf.Location = New System.Drawing.Point(7, 39)
        Me.Lbl_Cep_Uf.Name = "Lbl_Cep_Uf"
        Me.Lbl_Cep_Uf.Size = New System.Drawing.Size(50, 15)
        Me.Lbl_Cep_Uf.TabIndex = 10
        Me.Lbl_Cep_Uf.Text = "Un.Fed.:"
        Me.Lbl_Cep_Uf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Uf
        '
        Me.Txt_Id_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Uf.Location = New System.Drawing.Point(104, 36)
        Me.Txt_Id_Cep_Uf.MaxLength = 20
        Me.Txt_Id_Cep_Uf.Name = "Txt_Id_Cep_Uf"
        Me.Txt_Id_Cep_Uf.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Uf.TabIndex = 11
        Me.Txt_Id_Cep_Uf.Text = "0"
        Me.Txt_Id_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Uf
        '
        Me.Txt_Ds_Cep_Uf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Uf.Enabled = False
        Me.Txt_Ds_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Uf.Location = New System.Drawing.Point(419, 36)
        Me.Txt_Ds_Cep_Uf.MaxLength = 255
        Me.Txt_Ds_Cep_Uf.Name = "Txt_Ds_Cep_Uf"
        Me.Txt_Ds_Cep_Uf.Size = New System.Drawing.Size(519, 23)
        Me.Txt_Ds_Cep_Uf.TabIndex = 19
        Me.Txt_Ds_Cep_Uf.TabStop = False
        '
        'Txt_Ds_Cep_Logradouro
        '
        Me.Txt_Ds_Cep_Logradouro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Logradouro.Enabled = False
        Me.Txt_Ds_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Logradouro.Location = New System.Drawing.Point(382, 152)
        Me.Txt_Ds_Cep_Logradouro.MaxLength = 255
        Me.Txt_Ds_Cep_Logradouro.Name = "Txt_Ds_Cep_Logradouro"
        Me.Txt_Ds_Cep_Logradouro.Size = New System.Drawing.Size(556, 23)
        Me.Txt_Ds_Cep_Logradouro.TabIndex = 55
        Me.Txt_Ds_Cep_Logradouro.TabStop = False
        '
        'Txt_Ds_Cep_Bairro
        '
        Me.Txt_Ds_Cep_Bairro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Bairro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Bairro.Enabled = False
        Me.Txt_Ds_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Bairro.Location = New System.Drawing.Point(382, 123)
        Me.Txt_Ds_Cep_Bairro.MaxLength = 255
        Me.Txt_Ds_Cep_Bairro.Name = "Txt_Ds_Cep_Bairro"
        Me.Txt_Ds_Cep_Bairro.Size = New System.Drawing.Size(556, 23)
        Me.Txt_Ds_Cep_Bairro.TabIndex = 46
        Me.Txt_Ds_Cep_Bairro.TabStop = False
        '
        'Txt_Id_Cep_Distrito
        '
        Me.Txt_Id_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Distrito.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Cep_Distrito.MaxLength = 20
        Me.Txt_Id_Cep_Distrito.Name = "Txt_Id_Cep_Distrito"
        Me.Txt_Id_Cep_Distrito.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Distrito.TabIndex = 30
        Me.Txt_Id_Cep_Distrito.Text = "0"
        Me.Txt_Id_Cep_Distrito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Cep_Logradouro
        '
        Me.Txt_Id_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Logradouro.Location = New System.Drawing.Point(104, 152)
        Me.Txt_Id_Cep_Logradouro.MaxLength = 20
        Me.Txt_Id_Cep_Logradouro.Name = "Txt_Id_Cep_Logradouro"
        Me.Txt_Id_Cep_Logradouro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Logradouro.TabIndex = 48
        Me.Txt_Id_Cep_Logradouro.Text = "0"
        Me.Txt_Id_Cep_Logradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Cep_Distrito
        '
        Me.Lbl_Cep_Distrito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Distrito.AutoSize = True
        Me.Lbl_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Distrito.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Cep_Distrito.Name = "Lbl_Cep_Distrito"
        Me.Lbl_Cep_Distrito.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Cep_Distrito.TabIndex = 29
        Me.Lbl_Cep_Distrito.Text = "Distrito:"
        Me.Lbl_Cep_Distrito.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Cidade
        '
        Me.Txt_Id_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Cidade.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Cep_Cidade.MaxLength = 20
        Me.Txt_Id_Cep_Cidade.Name = "Txt_Id_Cep_Cidade"
        Me.Txt_Id_Cep_Cidade.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Cidade.TabIndex = 21
        Me.Txt_Id_Cep_Cidade.Text = "0"
        Me.Txt_Id_Cep_Cidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Cep_Logradouro
        '
        Me.Lbl_Cep_Logradouro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Logradouro.AutoSize = True
        Me.Lbl_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Logradouro.Location = New System.Drawing.Point(7, 155)
        Me.Lbl_Cep_Logradouro.Name = "Lbl_Cep_Logradouro"
        Me.Lbl_Cep_Logradouro.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Cep_Logradouro.TabIndex = 47
        Me.Lbl_Cep_Logradouro.Text = "Logradouro:"
        Me.Lbl_Cep_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Bairro
        '
        Me.Txt_Id_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Bairro.Location = New System.Drawing.Point(104, 123)
        Me.Txt_Id_Cep_Bairro.MaxLength = 20
        Me.Txt_Id_Cep_Bairro.Name = "Txt_Id_Cep_Bairro"
        Me.Txt_Id_Cep_Bairro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Bairro.TabIndex = 39
        Me.Txt_Id_Cep_Bairro.Text = "0"
        Me.Txt_Id_Cep_Bairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Distrito
        '
        Me.Txt_Ds_Cep_Distrito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Cep_Distrito.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Distrito.Enabled = False
        Me.Txt_Ds_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Distrito.Location = New System.Drawing.Point(382, 94)
        Me.Txt_Ds_Cep_Distrito.MaxLength = 255
        Me.Txt_Ds_Cep_Distrito.Name = "Txt_Ds_Cep_Distrito"
        Me.Txt_Ds_Cep_Distrito.Size = New System.Drawing.Size(556, 23)
        Me.Txt_Ds_Cep_Distrito.TabIndex = 37
        Me.Txt_Ds_Cep_Distrito.TabStop = False
        '
        'Lbl_Cep_Cidade
        '
        Me.Lbl_Cep_Cidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Cidade.AutoSize = True
        Me.Lbl_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Cidade.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Cep_Cidade.Name = "Lbl_Cep_Cidade"
        Me.Lbl_Cep_Cidade.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Cep_Cidade.TabIndex = 20
        Me.Lbl_Cep_Cidade.Text = "Cidade:"
        Me.Lbl_Cep_Cidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Cep_Bairro
        '
        Me.Lbl_Cep_Bairro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Bairro.AutoSize = True
        Me.Lbl_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Bairro.Location = New System.Drawing.Point(7, 126)
        Me.Lbl_Cep_Bairro.Name = "Lbl_Cep_Bairro"
        Me.Lbl_Cep_Bairro.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Cep_Bairro.TabIndex = 38
        Me.Lbl_Cep_Bairro.Text = "Bairro:"
        Me.Lbl_Cep_Bairro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Posicao
        '
        Me.Lbl_Posicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Posicao.AutoSize = True
        Me.Lbl_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Posicao.Location = New System.Drawing.Point(238, 98)
        Me.Lbl_Posicao.Name = "Lbl_Posicao"
        Me.Lbl_Posicao.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Posicao.TabIndex = 32
        Me.Lbl_Posicao.Text = "Posição:"
        Me.Lbl_Posicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Posicao
        '
        Me.Txt_Posicao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Posicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Posicao.Location = New System.Drawing.Point(295, 94)
        Me.Txt_Posicao.MaxLength = 20
        Me.Txt_Posicao.Name = "Txt_Posicao"
        Me.Txt_Posicao.ReadOnly = True
        Me.Txt_Posicao.Size = New System.Drawing.Size(81, 23)
        Me.Txt_Posicao.TabIndex = 33
        Me.Txt_Posicao.TabStop = False
        Me.Txt_Posicao.Text = "0"
        Me.Txt_Posicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Ponto_Notavel
        '
        Me.Txt_Sg_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Ponto_Notavel.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Ponto_Notavel.MaxLength = 20
        Me.Txt_Sg_Ponto_Notavel.Name = "Txt_Sg_Ponto_Notavel"
        Me.Txt_Sg_Ponto_Notavel.ReadOnly = True
        Me.Txt_Sg_Ponto_Notavel.Size = New System.Drawing.Size(562, 23)
        Me.Txt_Sg_Ponto_Notavel.TabIndex = 34
        Me.Txt_Sg_Ponto_Notavel.TabStop = False
        Me.Txt_Sg_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Ponto_Notavel
        '
        Me.Lbl_Ponto_Notavel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ponto_Notavel.AutoSize = True
        Me.Lbl_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ponto_Notavel.Location = New System.Drawing.Point(6, 98)
        Me.Lbl_Ponto_Notavel.Name = "Lbl_Ponto_Notavel"
        Me.Lbl_Ponto_Notavel.Size = New System.Drawing.Size(86, 15)
        Me.Lbl_Ponto_Notavel.TabIndex = 30
        Me.Lbl_Ponto_Notavel.Text = "Ponto Notável:"
        Me.Lbl_Ponto_Notavel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Ponto_Notavel
        '
        Me.Txt_Ds_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ds_Ponto_Notavel.Location = New System.Drawing.Point(10, 123)
        Me.Txt_Ds_Ponto_Notavel.MaxLength = 255
        Me.Txt_Ds_Ponto_Notavel.Multiline = True
        Me.Txt_Ds_Ponto_Notavel.Name = "Txt_Ds_Ponto_Notavel"
        Me.Txt_Ds_Ponto_Notavel.ReadOnly = True
        Me.Txt_Ds_Ponto_Notavel.Size = New System.Drawing.Size(932, 55)
        Me.Txt_Ds_Ponto_Notavel.TabIndex = 35
        Me.Txt_Ds_Ponto_Notavel.TabStop = False
        '
        'Txt_Id_Ponto_Notavel
        '
        Me.Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ponto_Notavel.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Ponto_Notavel.MaxLength = 20
        Me.Txt_Id_Ponto_Notavel.Name = "Txt_Id_Ponto_Notavel"
        Me.Txt_Id_Ponto_Notavel.ReadOnly = True
        Me.Txt_Id_Ponto_Notavel.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ponto_Notavel.TabIndex = 31
        Me.Txt_Id_Ponto_Notavel.TabStop = False
        Me.Txt_Id_Ponto_Notavel.Text = "0"
        Me.Txt_Id_Ponto_Notavel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frm_Cadastro_Subestacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(974, 411)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Subestacao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro Subestação"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
