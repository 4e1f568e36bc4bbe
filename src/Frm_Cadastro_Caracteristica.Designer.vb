Partial Class Frm_Cadastro_Caracteristica
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Btn_Reg_Ult_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Estrutura_Material = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Estrutura_Material = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Estrutura_Material = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Estrutura_Material = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.Txt_Vl_Estrutura_Esforco = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Esforco = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Esforco = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Estrutura_Esforco = New System.Windows.Forms.Button()
        Me.Txt_Id_Estrutura_Esforco = New System.Windows.Forms.TextBox()
        Me.Btn_Cadastro_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.Txt_Vl_Estrutura_Altura = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Altura = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Altura = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Estrutura_Altura = New System.Windows.Forms.Button()
        Me.Txt_Id_Estrutura_Altura = New System.Windows.Forms.TextBox()
        Me.Btn_Cadastro_Estrutura_Material = New System.Windows.Forms.Button()
        Me.Txt_Sg_Estrutura_Material = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Material = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Material = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Estrutura_Material = New System.Windows.Forms.Button()
        Me.Txt_Id_Estrutura_Material = New System.Windows.Forms.TextBox()
        Me.Btn_Cadastro_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.Txt_Sg_Estrutura_Tipo = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Tipo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Tipo = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Estrutura_Tipo = New System.Windows.Forms.Button()
        Me.Txt_Id_Estrutura_Tipo = New System.Windows.Forms.TextBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.Btn_Reg_Ult_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Material_Almox = New System.Windows.Forms.Button()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Material_Almox = New System.Windows.Forms.Button()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 318)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(921, 22)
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
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Material_Almox)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Vl_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Estrutura_Esforco)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Vl_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Estrutura_Altura)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Estrutura_Material)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Estrutura_Tipo)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(7, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(905, 258)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados de Característica"
        '
        'Btn_Reg_Ult_Estrutura_Esforco
        '
        Me.Btn_Reg_Ult_Estrutura_Esforco.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Estrutura_Esforco.Location = New System.Drawing.Point(299, 136)
        Me.Btn_Reg_Ult_Estrutura_Esforco.Name = "Btn_Reg_Ult_Estrutura_Esforco"
        Me.Btn_Reg_Ult_Estrutura_Esforco.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Estrutura_Esforco.TabIndex = 39
        Me.Btn_Reg_Ult_Estrutura_Esforco.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Estrutura_Esforco, "Último Registro")
        Me.Btn_Reg_Ult_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Estrutura_Esforco
        '
        Me.Btn_Reg_Pri_Estrutura_Esforco.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Estrutura_Esforco.Location = New System.Drawing.Point(230, 136)
        Me.Btn_Reg_Pri_Estrutura_Esforco.Name = "Btn_Reg_Pri_Estrutura_Esforco"
        Me.Btn_Reg_Pri_Estrutura_Esforco.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Estrutura_Esforco.TabIndex = 36
        Me.Btn_Reg_Pri_Estrutura_Esforco.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Estrutura_Esforco, "Primeiro Registro")
        Me.Btn_Reg_Pri_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Estrutura_Altura
        '
        Me.Btn_Reg_Ult_Estrutura_Altura.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Estrutura_Altura.Location = New System.Drawing.Point(299, 107)
        Me.Btn_Reg_Ult_Estrutura_Altura.Name = "Btn_Reg_Ult_Estrutura_Altura"
        Me.Btn_Reg_Ult_Estrutura_Altura.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Estrutura_Altura.TabIndex = 29
        Me.Btn_Reg_Ult_Estrutura_Altura.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Estrutura_Altura, "Último Registro")
        Me.Btn_Reg_Ult_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Estrutura_Altura
        '
        Me.Btn_Reg_Pri_Estrutura_Altura.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Estrutura_Altura.Location = New System.Drawing.Point(230, 107)
        Me.Btn_Reg_Pri_Estrutura_Altura.Name = "Btn_Reg_Pri_Estrutura_Altura"
        Me.Btn_Reg_Pri_Estrutura_Altura.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Estrutura_Altura.TabIndex = 26
        Me.Btn_Reg_Pri_Estrutura_Altura.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Estrutura_Altura, "Primeiro Registro")
        Me.Btn_Reg_Pri_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Estrutura_Material
        '
        Me.Btn_Reg_Ult_Estrutura_Material.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Estrutura_Material.Location = New System.Drawing.Point(299, 78)
        Me.Btn_Reg_Ult_Estrutura_Material.Name = "Btn_Reg_Ult_Estrutura_Material"
        Me.Btn_Reg_Ult_Estrutura_Material.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Estrutura_Material.TabIndex = 19
        Me.Btn_Reg_Ult_Estrutura_Material.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Estrutura_Material, "Último Registro")
        Me.Btn_Reg_Ult_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Estrutura_Material
        '
        Me.Btn_Reg_Pri_Estrutura_Material.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Estrutura_Material.Location = New System.Drawing.Point(230, 78)
        Me.Btn_Reg_Pri_Estrutura_Material.Name = "Btn_Reg_Pri_Estrutura_Material"
        Me.Btn_Reg_Pri_Estrutura_Material.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Estrutura_Material.TabIndex = 16
        Me.Btn_Reg_Pri_Estrutura_Material.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Estrutura_Material, "Primeiro Registro")
        Me.Btn_Reg_Pri_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Estrutura_Tipo
        '
        Me.Btn_Reg_Ult_Estrutura_Tipo.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Estrutura_Tipo.Location = New System.Drawing.Point(299, 49)
        Me.Btn_Reg_Ult_Estrutura_Tipo.Name = "Btn_Reg_Ult_Estrutura_Tipo"
        Me.Btn_Reg_Ult_Estrutura_Tipo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Estrutura_Tipo.TabIndex = 9
        Me.Btn_Reg_Ult_Estrutura_Tipo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Estrutura_Tipo, "Último Registro")
        Me.Btn_Reg_Ult_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Estrutura_Tipo
        '
        Me.Btn_Reg_Pri_Estrutura_Tipo.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Estrutura_Tipo.Location = New System.Drawing.Point(230, 49)
        Me.Btn_Reg_Pri_Estrutura_Tipo.Name = "Btn_Reg_Pri_Estrutura_Tipo"
        Me.Btn_Reg_Pri_Estrutura_Tipo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Estrutura_Tipo.TabIndex = 6
        Me.Btn_Reg_Pri_Estrutura_Tipo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Estrutura_Tipo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Estrutura_Esforco
        '
        Me.Btn_Reg_Prox_Estrutura_Esforco.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Estrutura_Esforco.Location = New System.Drawing.Point(276, 136)
        Me.Btn_Reg_Prox_Estrutura_Esforco.Name = "Btn_Reg_Prox_Estrutura_Esforco"
        Me.Btn_Reg_Prox_Estrutura_Esforco.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Estrutura_Esforco.TabIndex = 38
        Me.Btn_Reg_Prox_Estrutura_Esforco.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Estrutura_Esforco, "Próximo Registro")
        Me.Btn_Reg_Prox_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Estrutura_Esforco
        '
        Me.Btn_Reg_Ant_Estrutura_Esforco.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Estrutura_Esforco.Location = New System.Drawing.Point(253, 136)
        Me.Btn_Reg_Ant_Estrutura_Esforco.Name = "Btn_Reg_Ant_Estrutura_Esforco"
        Me.Btn_Reg_Ant_Estrutura_Esforco.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Estrutura_Esforco.TabIndex = 37
        Me.Btn_Reg_Ant_Estrutura_Esforco.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Estrutura_Esforco, "Registro Anterior")
        Me.Btn_Reg_Ant_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Estrutura_Altura
        '
        Me.Btn_Reg_Prox_Estrutura_Altura.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Estrutura_Altura.Location = New System.Drawing.Point(276, 107)
        Me.Btn_Reg_Prox_Estrutura_Altura.Name = "Btn_Reg_Prox_Estrutura_Altura"
        Me.Btn_Reg_Prox_Estrutura_Altura.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Estrutura_Altura.TabIndex = 28
        Me.Btn_Reg_Prox_Estrutura_Altura.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Estrutura_Altura, "Próximo Registro")
        Me.Btn_Reg_Prox_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Estrutura_Altura
        '
        Me.Btn_Reg_Ant_Estrutura_Altura.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Estrutura_Altura.Location = New System.Drawing.Point(253, 107)
        Me.Btn_Reg_Ant_Estrutura_Altura.Name = "Btn_Reg_Ant_Estrutura_Altura"
        Me.Btn_Reg_Ant_Estrutura_Altura.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Estrutura_Altura.TabIndex = 27
        Me.Btn_Reg_Ant_Estrutura_Altura.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Estrutura_Altura, "Registro Anterior")
        Me.Btn_Reg_Ant_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Estrutura_Material
        '
        Me.Btn_Reg_Prox_Estrutura_Material.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Estrutura_Material.Location = New System.Drawing.Point(276, 78)
        Me.Btn_Reg_Prox_Estrutura_Material.Name = "Btn_Reg_Prox_Estrutura_Material"
        Me.Btn_Reg_Prox_Estrutura_Material.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Estrutura_Material.TabIndex = 18
        Me.Btn_Reg_Prox_Estrutura_Material.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Estrutura_Material, "Próximo Registro")
        Me.Btn_Reg_Prox_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Estrutura_Material
        '
        Me.Btn_Reg_Ant_Estrutura_Material.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Estrutura_Material.Location = New System.Drawing.Point(253, 78)
        Me.Btn_Reg_Ant_Estrutura_Material.Name = "Btn_Reg_Ant_Estrutura_Material"
        Me.Btn_Reg_Ant_Estrutura_Material.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Estrutura_Material.TabIndex = 17
        Me.Btn_Reg_Ant_Estrutura_Material.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Estrutura_Material, "Registro Anterior")
        Me.Btn_Reg_Ant_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Estrutura_Tipo
        '
        Me.Btn_Reg_Prox_Estrutura_Tipo.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Estrutura_Tipo.Location = New System.Drawing.Point(276, 49)
        Me.Btn_Reg_Prox_Estrutura_Tipo.Name = "Btn_Reg_Prox_Estrutura_Tipo"
        Me.Btn_Reg_Prox_Estrutura_Tipo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Estrutura_Tipo.TabIndex = 8
        Me.Btn_Reg_Prox_Estrutura_Tipo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Estrutura_Tipo, "Próximo Registro")
        Me.Btn_Reg_Prox_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Estrutura_Tipo
        '
        Me.Btn_Reg_Ant_Estrutura_Tipo.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Estrutura_Tipo.Location = New System.Drawing.Point(253, 49)
        Me.Btn_Reg_Ant_Estrutura_Tipo.Name = "Btn_Reg_Ant_Estrutura_Tipo"
        Me.Btn_Reg_Ant_Estrutura_Tipo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Estrutura_Tipo.TabIndex = 7
        Me.Btn_Reg_Ant_Estrutura_Tipo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Estrutura_Tipo, "Registro Anterior")
        Me.Btn_Reg_Ant_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Estrutura_Esforco
        '
        Me.Btn_Cadastro_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Estrutura_Esforco.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Estrutura_Esforco.Location = New System.Drawing.Point(322, 136)
        Me.Btn_Cadastro_Estrutura_Esforco.Name = "Btn_Cadastro_Estrutura_Esforco"
        Me.Btn_Cadastro_Estrutura_Esforco.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Estrutura_Esforco.TabIndex = 40
        Me.Btn_Cadastro_Estrutura_Esforco.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Estrutura_Esforco, "Cadastro")
        Me.Btn_Cadastro_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'Txt_Vl_Estrutura_Esforco
        '
        Me.Txt_Vl_Estrutura_Esforco.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Esforco.Enabled = False
        Me.Txt_Vl_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Esforco.Location = New System.Drawing.Point(349, 136)
        Me.Txt_Vl_Estrutura_Esforco.MaxLength = 11
        Me.Txt_Vl_Estrutura_Esforco.Name = "Txt_Vl_Estrutura_Esforco"
        Me.Txt_Vl_Estrutura_Esforco.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Esforco.TabIndex = 41
        Me.Txt_Vl_Estrutura_Esforco.TabStop = False
        Me.Txt_Vl_Estrutura_Esforco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Estrutura_Esforco
        '
        Me.Lbl_Estrutura_Esforco.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Estrutura_Esforco.AutoSize = True
        Me.Lbl_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Esforco.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Estrutura_Esforco.Name = "Lbl_Estrutura_Esforco"
        Me.Lbl_Estrutura_Esforco.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Estrutura_Esforco.TabIndex = 33
        Me.Lbl_Estrutura_Esforco.Text = "Esforço:"
        Me.Lbl_Estrutura_Esforco.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Esforco
        '
        Me.Txt_Ds_Estrutura_Esforco.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Esforco.Enabled = False
        Me.Txt_Ds_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Esforco.Location = New System.Drawing.Point(456, 136)
        Me.Txt_Ds_Estrutura_Esforco.MaxLength = 255
        Me.Txt_Ds_Estrutura_Esforco.Name = "Txt_Ds_Estrutura_Esforco"
        Me.Txt_Ds_Estrutura_Esforco.Size = New System.Drawing.Size(437, 23)
        Me.Txt_Ds_Estrutura_Esforco.TabIndex = 42
        Me.Txt_Ds_Estrutura_Esforco.TabStop = False
        '
        'Btn_Localiza_Estrutura_Esforco
        '
        Me.Btn_Localiza_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Estrutura_Esforco.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Estrutura_Esforco.Location = New System.Drawing.Point(207, 136)
        Me.Btn_Localiza_Estrutura_Esforco.Name = "Btn_Localiza_Estrutura_Esforco"
        Me.Btn_Localiza_Estrutura_Esforco.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Estrutura_Esforco.TabIndex = 35
        Me.Btn_Localiza_Estrutura_Esforco.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Estrutura_Esforco, "Localiza")
        Me.Btn_Localiza_Estrutura_Esforco.UseVisualStyleBackColor = True
        '
        'Txt_Id_Estrutura_Esforco
        '
        Me.Txt_Id_Estrutura_Esforco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Esforco.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Estrutura_Esforco.MaxLength = 20
        Me.Txt_Id_Estrutura_Esforco.Name = "Txt_Id_Estrutura_Esforco"
        Me.Txt_Id_Estrutura_Esforco.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Esforco.TabIndex = 34
        Me.Txt_Id_Estrutura_Esforco.Text = "0"
        Me.Txt_Id_Estrutura_Esforco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Cadastro_Estrutura_Altura
        '
        Me.Btn_Cadastro_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Estrutura_Altura.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Estrutura_Altura.Location = New System.Drawing.Point(322, 107)
        Me.Btn_Cadastro_Estrutura_Altura.Name = "Btn_Cadastro_Estrutura_Altura"
        Me.Btn_Cadastro_Estrutura_Altura.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Estrutura_Altura.TabIndex = 30
        Me.Btn_Cadastro_Estrutura_Altura.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Estrutura_Altura, "Cadastro")
        Me.Btn_Cadastro_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'Txt_Vl_Estrutura_Altura
        '
        Me.Txt_Vl_Estrutura_Altura.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Estrutura_Altura.Enabled = False
        Me.Txt_Vl_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Estrutura_Altura.Location = New System.Drawing.Point(349, 107)
        Me.Txt_Vl_Estrutura_Altura.MaxLength = 18
        Me.Txt_Vl_Estrutura_Altura.Name = "Txt_Vl_Estrutura_Altura"
        Me.Txt_Vl_Estrutura_Altura.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Estrutura_Altura.TabIndex = 31
        Me.Txt_Vl_Estrutura_Altura.TabStop = False
        Me.Txt_Vl_Estrutura_Altura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Estrutura_Altura
        '
        Me.Lbl_Estrutura_Altura.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Estrutura_Altura.AutoSize = True
        Me.Lbl_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Altura.Location = New System.Drawing.Point(6, 111)
        Me.Lbl_Estrutura_Altura.Name = "Lbl_Estrutura_Altura"
        Me.Lbl_Estrutura_Altura.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Estrutura_Altura.TabIndex = 23
        Me.Lbl_Estrutura_Altura.Text = "Altura:"
        Me.Lbl_Estrutura_Altura.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Altura
        '
        Me.Txt_Ds_Estrutura_Altura.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Altura.Enabled = False
        Me.Txt_Ds_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Altura.Location = New System.Drawing.Point(456, 107)
        Me.Txt_Ds_Estrutura_Altura.MaxLength = 255
        Me.Txt_Ds_Estrutura_Altura.Name = "Txt_Ds_Estrutura_Altura"
        Me.Txt_Ds_Estrutura_Altura.Size = New System.Drawing.Size(437, 23)
        Me.Txt_Ds_Estrutura_Altura.TabIndex = 32
        Me.Txt_Ds_Estrutura_Altura.TabStop = False
        '
        'Btn_Localiza_Estrutura_Altura
        '
        Me.Btn_Localiza_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Estrutura_Altura.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Estrutura_Altura.Location = New System.Drawing.Point(207, 107)
        Me.Btn_Localiza_Estrutura_Altura.Name = "Btn_Localiza_Estrutura_Altura"
        Me.Btn_Localiza_Estrutura_Altura.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Estrutura_Altura.TabIndex = 25
        Me.Btn_Localiza_Estrutura_Altura.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Estrutura_Altura, "Localiza")
        Me.Btn_Localiza_Estrutura_Altura.UseVisualStyleBackColor = True
        '
        'Txt_Id_Estrutura_Altura
        '
        Me.Txt_Id_Estrutura_Altura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Altura.Location = New System.Drawing.Point(73, 107)
        Me.Txt_Id_Estrutura_Altura.MaxLength = 20
        Me.Txt_Id_Estrutura_Altura.Name = "Txt_Id_Estrutura_Altura"
        Me.Txt_Id_Estrutura_Altura.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Altura.TabIndex = 24
        Me.Txt_Id_Estrutura_Altura.Text = "0"
        Me.Txt_Id_Estrutura_Altura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Cadastro_Estrutura_Material
        '
        Me.Btn_Cadastro_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Estrutura_Material.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Estrutura_Material.Location = New System.Drawing.Point(322, 78)
        Me.Btn_Cadastro_Estrutura_Material.Name = "Btn_Cadastro_Estrutura_Material"
        Me.Btn_Cadastro_Estrutura_Material.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Estrutura_Material.TabIndex = 20
        Me.Btn_Cadastro_Estrutura_Material.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Estrutura_Material, "Cadastro")
        Me.Btn_Cadastro_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Estrutura_Material
        '
        Me.Txt_Sg_Estrutura_Material.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Material.Enabled = False
        Me.Txt_Sg_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Material.Location = New System.Drawing.Point(349, 78)
        Me.Txt_Sg_Estrutura_Material.MaxLength = 2
        Me.Txt_Sg_Estrutura_Material.Name = "Txt_Sg_Estrutura_Material"
        Me.Txt_Sg_Estrutura_Material.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Material.TabIndex = 21
        Me.Txt_Sg_Estrutura_Material.TabStop = False
        Me.Txt_Sg_Estrutura_Material.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Estrutura_Material
        '
        Me.Lbl_Estrutura_Material.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Estrutura_Material.AutoSize = True
        Me.Lbl_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Material.Location = New System.Drawing.Point(6, 82)
        Me.Lbl_Estrutura_Material.Name = "Lbl_Estrutura_Material"
        Me.Lbl_Estrutura_Material.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Estrutura_Material.TabIndex = 13
        Me.Lbl_Estrutura_Material.Text = "Material:"
        Me.Lbl_Estrutura_Material.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Material
        '
        Me.Txt_Ds_Estrutura_Material.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Material.Enabled = False
        Me.Txt_Ds_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Material.Location = New System.Drawing.Point(388, 78)
        Me.Txt_Ds_Estrutura_Material.MaxLength = 255
        Me.Txt_Ds_Estrutura_Material.Name = "Txt_Ds_Estrutura_Material"
        Me.Txt_Ds_Estrutura_Material.Size = New System.Drawing.Size(505, 23)
        Me.Txt_Ds_Estrutura_Material.TabIndex = 22
        Me.Txt_Ds_Estrutura_Material.TabStop = False
        '
        'Btn_Localiza_Estrutura_Material
        '
        Me.Btn_Localiza_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Estrutura_Material.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Estrutura_Material.Location = New System.Drawing.Point(207, 78)
        Me.Btn_Localiza_Estrutura_Material.Name = "Btn_Localiza_Estrutura_Material"
        Me.Btn_Localiza_Estrutura_Material.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Estrutura_Material.TabIndex = 15
        Me.Btn_Localiza_Estrutura_Material.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Estrutura_Material, "Localiza")
        Me.Btn_Localiza_Estrutura_Material.UseVisualStyleBackColor = True
        '
        'Txt_Id_Estrutura_Material
        '
        Me.Txt_Id_Estrutura_Material.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Material.Location = New System.Drawing.Point(73, 78)
        Me.Txt_Id_Estrutura_Material.MaxLength = 20
        Me.Txt_Id_Estrutura_Material.Name = "Txt_Id_Estrutura_Material"
        Me.Txt_Id_Estrutura_Material.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Material.TabIndex = 14
        Me.Txt_Id_Estrutura_Material.Text = "0"
        Me.Txt_Id_Estrutura_Material.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Cadastro_Estrutura_Tipo
        '
        Me.Btn_Cadastro_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Estrutura_Tipo.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Estrutura_Tipo.Location = New System.Drawing.Point(322, 49)
        Me.Btn_Cadastro_Estrutura_Tipo.Name = "Btn_Cadastro_Estrutura_Tipo"
        Me.Btn_Cadastro_Estrutura_Tipo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Estrutura_Tipo.TabIndex = 10
        Me.Btn_Cadastro_Estrutura_Tipo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Estrutura_Tipo, "Cadastro")
        Me.Btn_Cadastro_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Estrutura_Tipo
        '
        Me.Txt_Sg_Estrutura_Tipo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Estrutura_Tipo.Enabled = False
        Me.Txt_Sg_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Estrutura_Tipo.Location = New System.Drawing.Point(349, 49)
        Me.Txt_Sg_Estrutura_Tipo.MaxLength = 2
        Me.Txt_Sg_Estrutura_Tipo.Name = "Txt_Sg_Estrutura_Tipo"
        Me.Txt_Sg_Estrutura_Tipo.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Estrutura_Tipo.TabIndex = 11
        Me.Txt_Sg_Estrutura_Tipo.TabStop = False
        Me.Txt_Sg_Estrutura_Tipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Estrutura_Tipo
        '
        Me.Lbl_Estrutura_Tipo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Estrutura_Tipo.AutoSize = True
        Me.Lbl_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Estrutura_Tipo.Location = New System.Drawing.Point(6, 53)
        Me.Lbl_Estrutura_Tipo.Name = "Lbl_Estrutura_Tipo"
        Me.Lbl_Estrutura_Tipo.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Estrutura_Tipo.TabIndex = 3
        Me.Lbl_Estrutura_Tipo.Text = "Tipo:"
        Me.Lbl_Estrutura_Tipo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Estrutura_Tipo
        '
        Me.Txt_Ds_Estrutura_Tipo.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Estrutura_Tipo.Enabled = False
        Me.Txt_Ds_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Estrutura_Tipo.Location = New System.Drawing.Point(388, 49)
        Me.Txt_Ds_Estrutura_Tipo.MaxLength = 255
        Me.Txt_Ds_Estrutura_Tipo.Name = "Txt_Ds_Estrutura_Tipo"
        Me.Txt_Ds_Estrutura_Tipo.Size = New System.Drawing.Size(505, 23)
        Me.Txt_Ds_Estrutura_Tipo.TabIndex = 12
        Me.Txt_Ds_Estrutura_Tipo.TabStop = False
        '
        'Btn_Localiza_Estrutura_Tipo
        '
        Me.Btn_Localiza_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Estrutura_Tipo.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Estrutura_Tipo.Location = New System.Drawing.Point(207, 49)
        Me.Btn_Localiza_Estrutura_Tipo.Name = "Btn_Localiza_Estrutura_Tipo"
        Me.Btn_Localiza_Estrutura_Tipo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Estrutura_Tipo.TabIndex = 5
        Me.Btn_Localiza_Estrutura_Tipo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Estrutura_Tipo, "Localiza")
        Me.Btn_Localiza_Estrutura_Tipo.UseVisualStyleBackColor = True
        '
        'Txt_Id_Estrutura_Tipo
        '
        Me.Txt_Id_Estrutura_Tipo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Estrutura_Tipo.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Id_Estrutura_Tipo.MaxLength = 20
        Me.Txt_Id_Estrutura_Tipo.Name = "Txt_Id_Estrutura_Tipo"
        Me.Txt_Id_Estrutura_Tipo.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Estrutura_Tipo.TabIndex = 4
        Me.Txt_Id_Estrutura_Tipo.Text = "0"
        Me.Txt_Id_Estrutura_Tipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(836, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 2
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 194)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(820, 23)
        Me.Txt_Descricao.TabIndex = 46
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 197)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 45
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(73, 165)
        Me.Txt_Sigla.MaxLength = 50
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(820, 23)
        Me.Txt_Sigla.TabIndex = 44
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(6, 169)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sigla.TabIndex = 43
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
        Me.Lbl_Id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(921, 54)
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
        'Btn_Reg_Ult_Material_Almox
        '
        Me.Btn_Reg_Ult_Material_Almox.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(297, 223)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 64
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
        Me.Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Material_Almox
        '
        Me.Btn_Reg_Pri_Material_Almox.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(228, 223)
        Me.Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
        Me.Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox.TabIndex = 61
        Me.Btn_Reg_Pri_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
        Me.Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Material_Almox
        '
        Me.Btn_Reg_Prox_Material_Almox.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(274, 223)
        Me.Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
        Me.Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox.TabIndex = 63
        Me.Btn_Reg_Prox_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
        Me.Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Material_Almox
        '
        Me.Btn_Reg_Ant_Material_Almox.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(251, 223)
        Me.Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
        Me.Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox.TabIndex = 62
        Me.Btn_Reg_Ant_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
        Me.Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
        '
        'Lbl_Material_Almox
        '
        Me.Lbl_Material_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Material_Almox.AutoSize = True
        Me.Lbl_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox.Location = New System.Drawing.Point(6, 227)
        Me.Lbl_Material_Almox.Name = "Lbl_Material_Almox"
        Me.Lbl_Material_Almox.Size = New System.Drawing.Size(59, 15)
        Me.Lbl_Material_Almox.TabIndex = 58
        Me.Lbl_Material_Almox.Text = "C. Almox:"
        Me.Lbl_Material_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox
        '
        Me.Txt_Ds_Material_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox.Enabled = False
        Me.Txt_Ds_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox.Location = New System.Drawing.Point(326, 223)
        Me.Txt_Ds_Material_Almox.MaxLength = 255
        Me.Txt_Ds_Material_Almox.Name = "Txt_Ds_Material_Almox"
        Me.Txt_Ds_Material_Almox.Size = New System.Drawing.Size(567, 23)
        Me.Txt_Ds_Material_Almox.TabIndex = 65
        '
        'Btn_Localiza_Material_Almox
        '
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(205, 223)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 60
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
        '
        'Txt_Id_Material_Almox
        '
        Me.Txt_Id_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox.Location = New System.Drawing.Point(73, 223)
        Me.Txt_Id_Material_Almox.MaxLength = 20
        Me.Txt_Id_Material_Almox.Name = "Txt_Id_Material_Almox"
        Me.Txt_Id_Material_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox.TabIndex = 59
        Me.Txt_Id_Material_Almox.Text = "0"
        Me.Txt_Id_Material_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frm_Cadastro_Caracteristica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(921, 340)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Caracteristica"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Caracteristica"
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
