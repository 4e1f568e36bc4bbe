Partial Class Frm_Cadastro_Fabricante
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÂO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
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
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.lbl_Medicao = New System.Windows.Forms.Label()
        Me.txt_Ds_Fabricante_Bd_Medicao = New System.Windows.Forms.TextBox()
        Me.btn_Localiza_Fabricante_Bd_Medicao = New System.Windows.Forms.Button()
        Me.txt_Id_Fabricante_Bd_Medicao = New System.Windows.Forms.TextBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Cpf_Cnpj = New System.Windows.Forms.TextBox()
        Me.Lbl_Cpf_Cnpj = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Txt_Fone = New System.Windows.Forms.TextBox()
        Me.Lbl_Fone = New System.Windows.Forms.Label()
        Me.Lbl_Tipo_Pessoa = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Pessoa = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Pessoa = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Pessoa = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Pri_Tipo_Pessoa = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pessoa = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pessoa = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pessoa = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pessoa = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pessoa = New System.Windows.Forms.Button()
        Me.Lbl_Cep_Uf = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Uf = New System.Windows.Forms.Button()
        Me.Lbl_Cep_Cidade = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Cidade = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Cidade = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Lbl_Cep_Distrito = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Distrito = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Distrito = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Lbl_Cep_Bairro = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Bairro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Bairro = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Txt_Id_Cep_Logradouro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Logradouro = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Lbl_Cep_Logradouro = New System.Windows.Forms.Label()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.txt_Sg_Fabricante_Bd_Medicao = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(933, 54)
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
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 350)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(933, 22)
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
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.txt_Sg_Fabricante_Bd_Medicao)
        Me.Gbx_Dados.Controls.Add(Me.lbl_Medicao)
        Me.Gbx_Dados.Controls.Add(Me.txt_Ds_Fabricante_Bd_Medicao)
        Me.Gbx_Dados.Controls.Add(Me.btn_Localiza_Fabricante_Bd_Medicao)
        Me.Gbx_Dados.Controls.Add(Me.txt_Id_Fabricante_Bd_Medicao)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Cpf_Cnpj)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cpf_Cnpj)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Fone)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Fone)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Tipo_Pessoa)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Cep_Uf)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Cep_Cidade)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Cep_Distrito)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Cep_Bairro)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Cep_Logradouro)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Cep_Logradouro)
        Me.Gbx_Dados.Location = New System.Drawing.Point(7, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(914, 279)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados de Empresas: Fabricante"
        '
        'lbl_Medicao
        '
        Me.lbl_Medicao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Medicao.AutoSize = True
        Me.lbl_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Medicao.Location = New System.Drawing.Point(5, 253)
        Me.lbl_Medicao.Name = "lbl_Medicao"
        Me.lbl_Medicao.Size = New System.Drawing.Size(59, 15)
        Me.lbl_Medicao.TabIndex = 67
        Me.lbl_Medicao.Text = "Fab.Med.:"
        Me.lbl_Medicao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_Ds_Fabricante_Bd_Medicao
        '
        Me.txt_Ds_Fabricante_Bd_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Ds_Fabricante_Bd_Medicao.Enabled = False
        Me.txt_Ds_Fabricante_Bd_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ds_Fabricante_Bd_Medicao.Location = New System.Drawing.Point(265, 250)
        Me.txt_Ds_Fabricante_Bd_Medicao.MaxLength = 255
        Me.txt_Ds_Fabricante_Bd_Medicao.Name = "txt_Ds_Fabricante_Bd_Medicao"
        Me.txt_Ds_Fabricante_Bd_Medicao.Size = New System.Drawing.Size(643, 23)
        Me.txt_Ds_Fabricante_Bd_Medicao.TabIndex = 76
        Me.txt_Ds_Fabricante_Bd_Medicao.TabStop = False
        '
        'btn_Localiza_Fabricante_Bd_Medicao
        '
        Me.btn_Localiza_Fabricante_Bd_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Localiza_Fabricante_Bd_Medicao.Image = My.Resources.Resources.search1
        Me.btn_Localiza_Fabricante_Bd_Medicao.Location = New System.Drawing.Point(207, 250)
        Me.btn_Localiza_Fabricante_Bd_Medicao.Name = "btn_Localiza_Fabricante_Bd_Medicao"
        Me.btn_Localiza_Fabricante_Bd_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.btn_Localiza_Fabricante_Bd_Medicao.TabIndex = 69
        Me.btn_Localiza_Fabricante_Bd_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.btn_Localiza_Fabricante_Bd_Medicao, "Localiza")
        Me.btn_Localiza_Fabricante_Bd_Medicao.UseVisualStyleBackColor = True
        '
        'txt_Id_Fabricante_Bd_Medicao
        '
        Me.txt_Id_Fabricante_Bd_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Id_Fabricante_Bd_Medicao.Location = New System.Drawing.Point(73, 250)
        Me.txt_Id_Fabricante_Bd_Medicao.MaxLength = 20
        Me.txt_Id_Fabricante_Bd_Medicao.Name = "txt_Id_Fabricante_Bd_Medicao"
        Me.txt_Id_Fabricante_Bd_Medicao.Size = New System.Drawing.Size(130, 23)
        Me.txt_Id_Fabricante_Bd_Medicao.TabIndex = 68
        Me.txt_Id_Fabricante_Bd_Medicao.Text = "0"
        Me.txt_Id_Fabricante_Bd_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(851, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 8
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
        Me.Txt_Descricao.Size = New System.Drawing.Size(835, 23)
        Me.Txt_Descricao.TabIndex = 10
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(5, 53)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 9
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(593, 20)
        Me.Txt_Sigla.MaxLength = 5
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(90, 23)
        Me.Txt_Sigla.TabIndex = 7
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(552, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sigla.TabIndex = 6
        Me.Lbl_Sigla.Text = "Sigla:"
        Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Cpf_Cnpj
        '
        Me.Txt_Cpf_Cnpj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cpf_Cnpj.Location = New System.Drawing.Point(274, 20)
        Me.Txt_Cpf_Cnpj.MaxLength = 20
        Me.Txt_Cpf_Cnpj.Name = "Txt_Cpf_Cnpj"
        Me.Txt_Cpf_Cnpj.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Cpf_Cnpj.TabIndex = 3
        Me.Txt_Cpf_Cnpj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Cpf_Cnpj
        '
        Me.Lbl_Cpf_Cnpj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cpf_Cnpj.AutoSize = True
        Me.Lbl_Cpf_Cnpj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cpf_Cnpj.Location = New System.Drawing.Point(207, 24)
        Me.Lbl_Cpf_Cnpj.Name = "Lbl_Cpf_Cnpj"
        Me.Lbl_Cpf_Cnpj.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_Cpf_Cnpj.TabIndex = 2
        Me.Lbl_Cpf_Cnpj.Text = "CPF/CNPJ:"
        Me.Lbl_Cpf_Cnpj.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Lbl_Id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(5, 24)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Fone
        '
        Me.Txt_Fone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Fone.Location = New System.Drawing.Point(452, 20)
        Me.Txt_Fone.MaxLength = 15
        Me.Txt_Fone.Name = "Txt_Fone"
        Me.Txt_Fone.Size = New System.Drawing.Size(94, 23)
        Me.Txt_Fone.TabIndex = 5
        Me.Txt_Fone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Fone
        '
        Me.Lbl_Fone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Fone.AutoSize = True
        Me.Lbl_Fone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Fone.Location = New System.Drawing.Point(410, 24)
        Me.Lbl_Fone.Name = "Lbl_Fone"
        Me.Lbl_Fone.Size = New System.Drawing.Size(36, 15)
        Me.Lbl_Fone.TabIndex = 4
        Me.Lbl_Fone.Text = "Fone:"
        Me.Lbl_Fone.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Tipo_Pessoa
        '
        Me.Lbl_Tipo_Pessoa.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Pessoa.AutoSize = True
        Me.Lbl_Tipo_Pessoa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Pessoa.Location = New System.Drawing.Point(5, 82)
        Me.Lbl_Tipo_Pessoa.Name = "Lbl_Tipo_Pessoa"
        Me.Lbl_Tipo_Pessoa.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Pessoa.TabIndex = 11
        Me.Lbl_Tipo_Pessoa.Text = "Tipo:"
        Me.Lbl_Tipo_Pessoa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Pessoa
        '
        Me.Txt_Id_Tipo_Pessoa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Pessoa.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Tipo_Pessoa.MaxLength = 20
        Me.Txt_Id_Tipo_Pessoa.Name = "Txt_Id_Tipo_Pessoa"
        Me.Txt_Id_Tipo_Pessoa.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Pessoa.TabIndex = 12
        Me.Txt_Id_Tipo_Pessoa.Text = "0"
        Me.Txt_Id_Tipo_Pessoa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Pessoa
        '
        Me.Txt_Sg_Tipo_Pessoa.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Pessoa.Enabled = False
        Me.Txt_Sg_Tipo_Pessoa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Pessoa.Location = New System.Drawing.Point(351, 78)
        Me.Txt_Sg_Tipo_Pessoa.MaxLength = 2
        Me.Txt_Sg_Tipo_Pessoa.Name = "Txt_Sg_Tipo_Pessoa"
        Me.Txt_Sg_Tipo_Pessoa.Size = New System.Drawing.Size(63, 23)
        Me.Txt_Sg_Tipo_Pessoa.TabIndex = 19
        Me.Txt_Sg_Tipo_Pessoa.TabStop = False
        Me.Txt_Sg_Tipo_Pessoa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Pessoa
        '
        Me.Txt_Ds_Tipo_Pessoa.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Pessoa.Enabled = False
        Me.Txt_Ds_Tipo_Pessoa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Pessoa.Location = New System.Drawing.Point(420, 78)
        Me.Txt_Ds_Tipo_Pessoa.MaxLength = 255
        Me.Txt_Ds_Tipo_Pessoa.Name = "Txt_Ds_Tipo_Pessoa"
        Me.Txt_Ds_Tipo_Pessoa.Size = New System.Drawing.Size(488, 23)
        Me.Txt_Ds_Tipo_Pessoa.TabIndex = 20
        Me.Txt_Ds_Tipo_Pessoa.TabStop = False
        '
        'Btn_Reg_Pri_Tipo_Pessoa
        '
        Me.Btn_Reg_Pri_Tipo_Pessoa.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pessoa.Location = New System.Drawing.Point(228, 78)
        Me.Btn_Reg_Pri_Tipo_Pessoa.Name = "Btn_Reg_Pri_Tipo_Pessoa"
        Me.Btn_Reg_Pri_Tipo_Pessoa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pessoa.TabIndex = 14
        Me.Btn_Reg_Pri_Tipo_Pessoa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pessoa, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pessoa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pessoa
        '
        Me.Btn_Reg_Ant_Tipo_Pessoa.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pessoa.Location = New System.Drawing.Point(251, 78)
        Me.Btn_Reg_Ant_Tipo_Pessoa.Name = "Btn_Reg_Ant_Tipo_Pessoa"
        Me.Btn_Reg_Ant_Tipo_Pessoa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pessoa.TabIndex = 15
        Me.Btn_Reg_Ant_Tipo_Pessoa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pessoa, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pessoa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pessoa
        '
        Me.Btn_Reg_Ult_Tipo_Pessoa.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pessoa.Location = New System.Drawing.Point(297, 78)
        Me.Btn_Reg_Ult_Tipo_Pessoa.Name = "Btn_Reg_Ult_Tipo_Pessoa"
        Me.Btn_Reg_Ult_Tipo_Pessoa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pessoa.TabIndex = 17
        Me.Btn_Reg_Ult_Tipo_Pessoa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pessoa, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pessoa.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pessoa
        '
        Me.Btn_Reg_Prox_Tipo_Pessoa.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pessoa.Location = New System.Drawing.Point(274, 78)
        Me.Btn_Reg_Prox_Tipo_Pessoa.Name = "Btn_Reg_Prox_Tipo_Pessoa"
        Me.Btn_Reg_Prox_Tipo_Pessoa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pessoa.TabIndex = 16
        Me.Btn_Reg_Prox_Tipo_Pessoa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pessoa, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pessoa.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pessoa
        '
        Me.Btn_Cadastro_Tipo_Pessoa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pessoa.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pessoa.Location = New System.Drawing.Point(320, 78)
        Me.Btn_Cadastro_Tipo_Pessoa.Name = "Btn_Cadastro_Tipo_Pessoa"
        Me.Btn_Cadastro_Tipo_Pessoa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pessoa.TabIndex = 18
        Me.Btn_Cadastro_Tipo_Pessoa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pessoa, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pessoa.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pessoa
        '
        Me.Btn_Localiza_Tipo_Pessoa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pessoa.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pessoa.Location = New System.Drawing.Point(205, 78)
        Me.Btn_Localiza_Tipo_Pessoa.Name = "Btn_Localiza_Tipo_Pessoa"
        Me.Btn_Localiza_Tipo_Pessoa.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pessoa.TabIndex = 13
        Me.Btn_Localiza_Tipo_Pessoa.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pessoa, "Localiza")
        Me.Btn_Localiza_Tipo_Pessoa.UseVisualStyleBackColor = True
        '
        'Lbl_Cep_Uf
        '
        Me.Lbl_Cep_Uf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Uf.AutoSize = True
        Me.Lbl_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Uf.Location = New System.Drawing.Point(5, 111)
        Me.Lbl_Cep_Uf.Name = "Lbl_Cep_Uf"
        Me.Lbl_Cep_Uf.Size = New System.Drawing.Size(50, 15)
        Me.Lbl_Cep_Uf.TabIndex = 21
        Me.Lbl_Cep_Uf.Text = "Un.Fed.:"
        Me.Lbl_Cep_Uf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Uf
        '
        Me.Txt_Id_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Uf.Location = New System.Drawing.Point(73, 107)
        Me.Txt_Id_Cep_Uf.MaxLength = 20
        Me.Txt_Id_Cep_Uf.Name = "Txt_Id_Cep_Uf"
        Me.Txt_Id_Cep_Uf.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Uf.TabIndex = 22
        Me.Txt_Id_Cep_Uf.Text = "0"
        Me.Txt_Id_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Cep_Uf
        '
        Me.Txt_Sg_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Cep_Uf.Enabled = False
        Me.Txt_Sg_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Cep_Uf.Location = New System.Drawing.Point(351, 107)
        Me.Txt_Sg_Cep_Uf.MaxLength = 2
        Me.Txt_Sg_Cep_Uf.Name = "Txt_Sg_Cep_Uf"
        Me.Txt_Sg_Cep_Uf.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Cep_Uf.TabIndex = 29
        Me.Txt_Sg_Cep_Uf.TabStop = False
        Me.Txt_Sg_Cep_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Cep_Uf
        '
        Me.Txt_Ds_Cep_Uf.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Uf.Enabled = False
        Me.Txt_Ds_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Uf.Location = New System.Drawing.Point(390, 107)
        Me.Txt_Ds_Cep_Uf.MaxLength = 255
        Me.Txt_Ds_Cep_Uf.Name = "Txt_Ds_Cep_Uf"
        Me.Txt_Ds_Cep_Uf.Size = New System.Drawing.Size(518, 23)
        Me.Txt_Ds_Cep_Uf.TabIndex = 30
        Me.Txt_Ds_Cep_Uf.TabStop = False
        '
        'Btn_Localiza_Cep_Uf
        '
        Me.Btn_Localiza_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Uf.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Uf.Location = New System.Drawing.Point(207, 107)
        Me.Btn_Localiza_Cep_Uf.Name = "Btn_Localiza_Cep_Uf"
        Me.Btn_Localiza_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Uf.TabIndex = 23
        Me.Btn_Localiza_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Uf, "Localiza")
        Me.Btn_Localiza_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Uf
        '
        Me.Btn_Reg_Pri_Cep_Uf.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Uf.Location = New System.Drawing.Point(230, 107)
        Me.Btn_Reg_Pri_Cep_Uf.Name = "Btn_Reg_Pri_Cep_Uf"
        Me.Btn_Reg_Pri_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Uf.TabIndex = 24
        Me.Btn_Reg_Pri_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Uf, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Uf
        '
        Me.Btn_Reg_Ant_Cep_Uf.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Uf.Location = New System.Drawing.Point(253, 107)
        Me.Btn_Reg_Ant_Cep_Uf.Name = "Btn_Reg_Ant_Cep_Uf"
        Me.Btn_Reg_Ant_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Uf.TabIndex = 25
        Me.Btn_Reg_Ant_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Uf, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Uf
        '
        Me.Btn_Reg_Prox_Cep_Uf.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Uf.Location = New System.Drawing.Point(276, 107)
        Me.Btn_Reg_Prox_Cep_Uf.Name = "Btn_Reg_Prox_Cep_Uf"
        Me.Btn_Reg_Prox_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Uf.TabIndex = 26
        Me.Btn_Reg_Prox_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Uf, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Uf
        '
        Me.Btn_Reg_Ult_Cep_Uf.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Uf.Location = New System.Drawing.Point(299, 107)
        Me.Btn_Reg_Ult_Cep_Uf.Name = "Btn_Reg_Ult_Cep_Uf"
        Me.Btn_Reg_Ult_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Uf.TabIndex = 27
        Me.Btn_Reg_Ult_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Uf, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Uf
        '
        Me.Btn_Cadastro_Cep_Uf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Uf.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Uf.Location = New System.Drawing.Point(322, 107)
        Me.Btn_Cadastro_Cep_Uf.Name = "Btn_Cadastro_Cep_Uf"
        Me.Btn_Cadastro_Cep_Uf.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Uf.TabIndex = 28
        Me.Btn_Cadastro_Cep_Uf.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Uf, "Cadastro")
        Me.Btn_Cadastro_Cep_Uf.UseVisualStyleBackColor = True
        '
        'Lbl_Cep_Cidade
        '
        Me.Lbl_Cep_Cidade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Cidade.AutoSize = True
        Me.Lbl_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Cidade.Location = New System.Drawing.Point(5, 140)
        Me.Lbl_Cep_Cidade.Name = "Lbl_Cep_Cidade"
        Me.Lbl_Cep_Cidade.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Cep_Cidade.TabIndex = 31
        Me.Lbl_Cep_Cidade.Text = "Cidade:"
        Me.Lbl_Cep_Cidade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Cidade
        '
        Me.Txt_Id_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Cidade.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Cep_Cidade.MaxLength = 20
        Me.Txt_Id_Cep_Cidade.Name = "Txt_Id_Cep_Cidade"
        Me.Txt_Id_Cep_Cidade.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Cidade.TabIndex = 32
        Me.Txt_Id_Cep_Cidade.Text = "0"
        Me.Txt_Id_Cep_Cidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Cidade
        '
        Me.Txt_Ds_Cep_Cidade.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Cidade.Enabled = False
        Me.Txt_Ds_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Cidade.Location = New System.Drawing.Point(351, 136)
        Me.Txt_Ds_Cep_Cidade.MaxLength = 255
        Me.Txt_Ds_Cep_Cidade.Name = "Txt_Ds_Cep_Cidade"
        Me.Txt_Ds_Cep_Cidade.Size = New System.Drawing.Size(557, 23)
        Me.Txt_Ds_Cep_Cidade.TabIndex = 39
        Me.Txt_Ds_Cep_Cidade.TabStop = False
        '
        'Btn_Localiza_Cep_Cidade
        '
        Me.Btn_Localiza_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Cidade.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Cidade.Location = New System.Drawing.Point(207, 136)
        Me.Btn_Localiza_Cep_Cidade.Name = "Btn_Localiza_Cep_Cidade"
        Me.Btn_Localiza_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Cidade.TabIndex = 33
        Me.Btn_Localiza_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Cidade, "Localiza")
        Me.Btn_Localiza_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Cidade
        '
        Me.Btn_Reg_Pri_Cep_Cidade.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Cidade.Location = New System.Drawing.Point(230, 136)
        Me.Btn_Reg_Pri_Cep_Cidade.Name = "Btn_Reg_Pri_Cep_Cidade"
        Me.Btn_Reg_Pri_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Cidade.TabIndex = 34
        Me.Btn_Reg_Pri_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Cidade, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Cidade
        '
        Me.Btn_Reg_Ant_Cep_Cidade.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Cidade.Location = New System.Drawing.Point(253, 136)
        Me.Btn_Reg_Ant_Cep_Cidade.Name = "Btn_Reg_Ant_Cep_Cidade"
        Me.Btn_Reg_Ant_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Cidade.TabIndex = 35
        Me.Btn_Reg_Ant_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Cidade, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Cidade
        '
        Me.Btn_Reg_Prox_Cep_Cidade.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Cidade.Location = New System.Drawing.Point(276, 136)
        Me.Btn_Reg_Prox_Cep_Cidade.Name = "Btn_Reg_Prox_Cep_Cidade"
        Me.Btn_Reg_Prox_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Cidade.TabIndex = 36
        Me.Btn_Reg_Prox_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Cidade, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Cidade
        '
        Me.Btn_Reg_Ult_Cep_Cidade.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Cidade.Location = New System.Drawing.Point(299, 136)
        Me.Btn_Reg_Ult_Cep_Cidade.Name = "Btn_Reg_Ult_Cep_Cidade"
        Me.Btn_Reg_Ult_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Cidade.TabIndex = 37
        Me.Btn_Reg_Ult_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Cidade, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Cidade
        '
        Me.Btn_Cadastro_Cep_Cidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Cidade.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Cidade.Location = New System.Drawing.Point(322, 136)
        Me.Btn_Cadastro_Cep_Cidade.Name = "Btn_Cadastro_Cep_Cidade"
        Me.Btn_Cadastro_Cep_Cidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Cidade.TabIndex = 38
        Me.Btn_Cadastro_Cep_Cidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Cidade, "Cadastro")
        Me.Btn_Cadastro_Cep_Cidade.UseVisualStyleBackColor = True
        '
        'Lbl_Cep_Distrito
        '
        Me.Lbl_Cep_Distrito.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Distrito.AutoSize = True
        Me.Lbl_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Distrito.Location = New System.Drawing.Point(5, 169)
        Me.Lbl_Cep_Distrito.Name = "Lbl_Cep_Distrito"
        Me.Lbl_Cep_Distrito.Size = New System.Drawing.Size(48, 15)
        Me.Lbl_Cep_Distrito.TabIndex = 40
        Me.Lbl_Cep_Distrito.Text = "Distrito:"
        Me.Lbl_Cep_Distrito.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Distrito
        '
        Me.Txt_Id_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Distrito.Location = New System.Drawing.Point(73, 165)
        Me.Txt_Id_Cep_Distrito.MaxLength = 20
        Me.Txt_Id_Cep_Distrito.Name = "Txt_Id_Cep_Distrito"
        Me.Txt_Id_Cep_Distrito.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Distrito.TabIndex = 41
        Me.Txt_Id_Cep_Distrito.Text = "0"
        Me.Txt_Id_Cep_Distrito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Distrito
        '
        Me.Txt_Ds_Cep_Distrito.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Distrito.Enabled = False
        Me.Txt_Ds_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Distrito.Location = New System.Drawing.Point(351, 165)
        Me.Txt_Ds_Cep_Distrito.MaxLength = 255
        Me.Txt_Ds_Cep_Distrito.Name = "Txt_Ds_Cep_Distrito"
        Me.Txt_Ds_Cep_Distrito.Size = New System.Drawing.Size(557, 23)
        Me.Txt_Ds_Cep_Distrito.TabIndex = 48
        Me.Txt_Ds_Cep_Distrito.TabStop = False
        '
        'Btn_Localiza_Cep_Distrito
        '
        Me.Btn_Localiza_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Distrito.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Distrito.Location = New System.Drawing.Point(207, 165)
        Me.Btn_Localiza_Cep_Distrito.Name = "Btn_Localiza_Cep_Distrito"
        Me.Btn_Localiza_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Distrito.TabIndex = 42
        Me.Btn_Localiza_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Distrito, "Localiza")
        Me.Btn_Localiza_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Distrito
        '
        Me.Btn_Reg_Pri_Cep_Distrito.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Distrito.Location = New System.Drawing.Point(230, 165)
        Me.Btn_Reg_Pri_Cep_Distrito.Name = "Btn_Reg_Pri_Cep_Distrito"
        Me.Btn_Reg_Pri_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Distrito.TabIndex = 43
        Me.Btn_Reg_Pri_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Distrito, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Distrito
        '
        Me.Btn_Reg_Ant_Cep_Distrito.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Distrito.Location = New System.Drawing.Point(253, 165)
        Me.Btn_Reg_Ant_Cep_Distrito.Name = "Btn_Reg_Ant_Cep_Distrito"
        Me.Btn_Reg_Ant_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Distrito.TabIndex = 44
        Me.Btn_Reg_Ant_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Distrito, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Distrito
        '
        Me.Btn_Reg_Prox_Cep_Distrito.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Distrito.Location = New System.Drawing.Point(276, 165)
        Me.Btn_Reg_Prox_Cep_Distrito.Name = "Btn_Reg_Prox_Cep_Distrito"
        Me.Btn_Reg_Prox_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Distrito.TabIndex = 45
        Me.Btn_Reg_Prox_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Distrito, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Distrito
        '
        Me.Btn_Reg_Ult_Cep_Distrito.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Distrito.Location = New System.Drawing.Point(299, 165)
        Me.Btn_Reg_Ult_Cep_Distrito.Name = "Btn_Reg_Ult_Cep_Distrito"
        Me.Btn_Reg_Ult_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Distrito.TabIndex = 46
        Me.Btn_Reg_Ult_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Distrito, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Distrito
        '
        Me.Btn_Cadastro_Cep_Distrito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Distrito.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Distrito.Location = New System.Drawing.Point(322, 165)
        Me.Btn_Cadastro_Cep_Distrito.Name = "Btn_Cadastro_Cep_Distrito"
        Me.Btn_Cadastro_Cep_Distrito.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Distrito.TabIndex = 47
        Me.Btn_Cadastro_Cep_Distrito.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Distrito, "Cadastro")
        Me.Btn_Cadastro_Cep_Distrito.UseVisualStyleBackColor = True
        '
        'Lbl_Cep_Bairro
        '
        Me.Lbl_Cep_Bairro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Bairro.AutoSize = True
        Me.Lbl_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Bairro.Location = New System.Drawing.Point(5, 198)
        Me.Lbl_Cep_Bairro.Name = "Lbl_Cep_Bairro"
        Me.Lbl_Cep_Bairro.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Cep_Bairro.TabIndex = 49
        Me.Lbl_Cep_Bairro.Text = "Bairro:"
        Me.Lbl_Cep_Bairro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Cep_Bairro
        '
        Me.Txt_Id_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Bairro.Location = New System.Drawing.Point(73, 194)
        Me.Txt_Id_Cep_Bairro.MaxLength = 20
        Me.Txt_Id_Cep_Bairro.Name = "Txt_Id_Cep_Bairro"
        Me.Txt_Id_Cep_Bairro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Bairro.TabIndex = 50
        Me.Txt_Id_Cep_Bairro.Text = "0"
        Me.Txt_Id_Cep_Bairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Bairro
        '
        Me.Txt_Ds_Cep_Bairro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Bairro.Enabled = False
        Me.Txt_Ds_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Bairro.Location = New System.Drawing.Point(351, 194)
        Me.Txt_Ds_Cep_Bairro.MaxLength = 255
        Me.Txt_Ds_Cep_Bairro.Name = "Txt_Ds_Cep_Bairro"
        Me.Txt_Ds_Cep_Bairro.Size = New System.Drawing.Size(557, 23)
        Me.Txt_Ds_Cep_Bairro.TabIndex = 57
        Me.Txt_Ds_Cep_Bairro.TabStop = False
        '
        'Btn_Localiza_Cep_Bairro
        '
        Me.Btn_Localiza_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Bairro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Bairro.Location = New System.Drawing.Point(207, 194)
        Me.Btn_Localiza_Cep_Bairro.Name = "Btn_Localiza_Cep_Bairro"
        Me.Btn_Localiza_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Bairro.TabIndex = 51
        Me.Btn_Localiza_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Bairro, "Localiza")
        Me.Btn_Localiza_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Bairro
        '
        Me.Btn_Reg_Pri_Cep_Bairro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Bairro.Location = New System.Drawing.Point(230, 194)
        Me.Btn_Reg_Pri_Cep_Bairro.Name = "Btn_Reg_Pri_Cep_Bairro"
        Me.Btn_Reg_Pri_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Bairro.TabIndex = 52
        Me.Btn_Reg_Pri_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Bairro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Bairro
        '
        Me.Btn_Reg_Ant_Cep_Bairro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Bairro.Location = New System.Drawing.Point(253, 194)
        Me.Btn_Reg_Ant_Cep_Bairro.Name = "Btn_Reg_Ant_Cep_Bairro"
        Me.Btn_Reg_Ant_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Bairro.TabIndex = 53
        Me.Btn_Reg_Ant_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Bairro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Bairro
        '
        Me.Btn_Reg_Prox_Cep_Bairro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Bairro.Location = New System.Drawing.Point(276, 194)
        Me.Btn_Reg_Prox_Cep_Bairro.Name = "Btn_Reg_Prox_Cep_Bairro"
        Me.Btn_Reg_Prox_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Bairro.TabIndex = 54
        Me.Btn_Reg_Prox_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Bairro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Bairro
        '
        Me.Btn_Reg_Ult_Cep_Bairro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Bairro.Location = New System.Drawing.Point(299, 194)
        Me.Btn_Reg_Ult_Cep_Bairro.Name = "Btn_Reg_Ult_Cep_Bairro"
        Me.Btn_Reg_Ult_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Bairro.TabIndex = 55
        Me.Btn_Reg_Ult_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Bairro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Bairro
        '
        Me.Btn_Cadastro_Cep_Bairro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Bairro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Bairro.Location = New System.Drawing.Point(322, 194)
        Me.Btn_Cadastro_Cep_Bairro.Name = "Btn_Cadastro_Cep_Bairro"
        Me.Btn_Cadastro_Cep_Bairro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Bairro.TabIndex = 56
        Me.Btn_Cadastro_Cep_Bairro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Bairro, "Cadastro")
        Me.Btn_Cadastro_Cep_Bairro.UseVisualStyleBackColor = True
        '
        'Txt_Id_Cep_Logradouro
        '
        Me.Txt_Id_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Cep_Logradouro.Location = New System.Drawing.Point(73, 223)
        Me.Txt_Id_Cep_Logradouro.MaxLength = 20
        Me.Txt_Id_Cep_Logradouro.Name = "Txt_Id_Cep_Logradouro"
        Me.Txt_Id_Cep_Logradouro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Cep_Logradouro.TabIndex = 59
        Me.Txt_Id_Cep_Logradouro.Text = "0"
        Me.Txt_Id_Cep_Logradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Cep_Logradouro
        '
        Me.Txt_Ds_Cep_Logradouro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Cep_Logradouro.Enabled = False
        Me.Txt_Ds_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Cep_Logradouro.Location = New System.Drawing.Point(351, 223)
        Me.Txt_Ds_Cep_Logradouro.MaxLength = 255
        Me.Txt_Ds_Cep_Logradouro.Name = "Txt_Ds_Cep_Logradouro"
        Me.Txt_Ds_Cep_Logradouro.Size = New System.Drawing.Size(557, 23)
        Me.Txt_Ds_Cep_Logradouro.TabIndex = 66
        Me.Txt_Ds_Cep_Logradouro.TabStop = False
        '
        'Btn_Localiza_Cep_Logradouro
        '
        Me.Btn_Localiza_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Cep_Logradouro.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Cep_Logradouro.Location = New System.Drawing.Point(207, 223)
        Me.Btn_Localiza_Cep_Logradouro.Name = "Btn_Localiza_Cep_Logradouro"
        Me.Btn_Localiza_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Cep_Logradouro.TabIndex = 60
        Me.Btn_Localiza_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Cep_Logradouro, "Localiza")
        Me.Btn_Localiza_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Cep_Logradouro
        '
        Me.Btn_Reg_Pri_Cep_Logradouro.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Cep_Logradouro.Location = New System.Drawing.Point(230, 223)
        Me.Btn_Reg_Pri_Cep_Logradouro.Name = "Btn_Reg_Pri_Cep_Logradouro"
        Me.Btn_Reg_Pri_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Cep_Logradouro.TabIndex = 61
        Me.Btn_Reg_Pri_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Cep_Logradouro, "Primeiro Registro")
        Me.Btn_Reg_Pri_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Cep_Logradouro
        '
        Me.Btn_Reg_Ant_Cep_Logradouro.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Cep_Logradouro.Location = New System.Drawing.Point(253, 223)
        Me.Btn_Reg_Ant_Cep_Logradouro.Name = "Btn_Reg_Ant_Cep_Logradouro"
        Me.Btn_Reg_Ant_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Cep_Logradouro.TabIndex = 62
        Me.Btn_Reg_Ant_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Cep_Logradouro, "Registro Anterior")
        Me.Btn_Reg_Ant_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Cep_Logradouro
        '
        Me.Btn_Reg_Prox_Cep_Logradouro.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Cep_Logradouro.Location = New System.Drawing.Point(276, 223)
        Me.Btn_Reg_Prox_Cep_Logradouro.Name = "Btn_Reg_Prox_Cep_Logradouro"
        Me.Btn_Reg_Prox_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Cep_Logradouro.TabIndex = 63
        Me.Btn_Reg_Prox_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Cep_Logradouro, "Próximo Registro")
        Me.Btn_Reg_Prox_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Logradouro
        '
        Me.Btn_Reg_Ult_Cep_Logradouro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Logradouro.Location = New System.Drawing.Point(299, 223)
        Me.Btn_Reg_Ult_Cep_Logradouro.Name = "Btn_Reg_Ult_Cep_Logradouro"
        Me.Btn_Reg_Ult_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Logradouro.TabIndex = 64
        Me.Btn_Reg_Ult_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Logradouro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Cep_Logradouro
        '
        Me.Btn_Cadastro_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Cep_Logradouro.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Cep_Logradouro.Location = New System.Drawing.Point(322, 223)
        Me.Btn_Cadastro_Cep_Logradouro.Name = "Btn_Cadastro_Cep_Logradouro"
        Me.Btn_Cadastro_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Cep_Logradouro.TabIndex = 65
        Me.Btn_Cadastro_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Cep_Logradouro, "Cadastro")
        Me.Btn_Cadastro_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Lbl_Cep_Logradouro
        '
        Me.Lbl_Cep_Logradouro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Cep_Logradouro.AutoSize = True
        Me.Lbl_Cep_Logradouro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cep_Logradouro.Location = New System.Drawing.Point(5, 227)
        Me.Lbl_Cep_Logradouro.Name = "Lbl_Cep_Logradouro"
        Me.Lbl_Cep_Logradouro.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Cep_Logradouro.TabIndex = 58
        Me.Lbl_Cep_Logradouro.Text = "Logradouro:"
        Me.Lbl_Cep_Logradouro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'txt_Sg_Fabricante_Bd_Medicao
        '
        Me.txt_Sg_Fabricante_Bd_Medicao.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Sg_Fabricante_Bd_Medicao.Enabled = False
        Me.txt_Sg_Fabricante_Bd_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Sg_Fabricante_Bd_Medicao.Location = New System.Drawing.Point(231, 250)
        Me.txt_Sg_Fabricante_Bd_Medicao.MaxLength = 2
        Me.txt_Sg_Fabricante_Bd_Medicao.Name = "txt_Sg_Fabricante_Bd_Medicao"
        Me.txt_Sg_Fabricante_Bd_Medicao.Size = New System.Drawing.Size(33, 23)
        Me.txt_Sg_Fabricante_Bd_Medicao.TabIndex = 77
        Me.txt_Sg_Fabricante_Bd_Medicao.TabStop = False
        Me.txt_Sg_Fabricante_Bd_Medicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm_Cadastro_Fabricante
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 372)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Fabricante"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Fabricante"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
