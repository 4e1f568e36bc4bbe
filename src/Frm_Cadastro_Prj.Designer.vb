Partial Class Frm_Cadastro_Prj
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificada usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Localiza_Tipo_Projeto = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Projeto = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Projeto = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Projeto = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Projeto = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Projeto = New System.Windows.Forms.Button()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Historico = New System.Windows.Forms.ToolStripButton()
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
        Me.Tsp_Barra_Opcoes_Itens = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Termino = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Prevista = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Prevista = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Inicio = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Lbl_Tipo_Projeto = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Projeto = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Projeto = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Projeto = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Dt_Termino = New System.Windows.Forms.Label()
        Me.Lbl_Pat_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel = New System.Windows.Forms.TabPage()
        Me.Dwg_Prj_Ponto_Notavel = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador = New System.Windows.Forms.TabPage()
        Me.Dwg_Prj_Eq_Seccionador = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao = New System.Windows.Forms.TabPage()
        Me.Dwg_Prj_Segmento_Media_Tensao = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador = New System.Windows.Forms.TabPage()
        Me.Dwg_Prj_Eq_Transformador = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao = New System.Windows.Forms.TabPage()
        Me.Dwg_Prj_Segmento_Baixa_Tensao = New System.Windows.Forms.DataGridView()
        Me.Tlp_Manager = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Itens = New System.Windows.Forms.TableLayoutPanel()
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes_Itens.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.SuspendLayout()
        CType(Me.Dwg_Prj_Ponto_Notavel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.SuspendLayout()
        CType(Me.Dwg_Prj_Eq_Seccionador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.SuspendLayout()
        CType(Me.Dwg_Prj_Segmento_Media_Tensao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.SuspendLayout()
        CType(Me.Dwg_Prj_Eq_Transformador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.SuspendLayout()
        CType(Me.Dwg_Prj_Segmento_Baixa_Tensao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Manager.SuspendLayout()
        Me.Tlp_Itens.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Localiza_Tipo_Projeto
        '
        Me.Btn_Localiza_Tipo_Projeto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Projeto.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Projeto.Location = New System.Drawing.Point(213, 72)
        Me.Btn_Localiza_Tipo_Projeto.Name = "Btn_Localiza_Tipo_Projeto"
        Me.Btn_Localiza_Tipo_Projeto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Projeto.TabIndex = 9
        Me.Btn_Localiza_Tipo_Projeto.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Projeto, "Localiza")
        Me.Btn_Localiza_Tipo_Projeto.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Projeto
        '
        Me.Btn_Reg_Pri_Tipo_Projeto.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Projeto.Location = New System.Drawing.Point(236, 72)
        Me.Btn_Reg_Pri_Tipo_Projeto.Name = "Btn_Reg_Pri_Tipo_Projeto"
        Me.Btn_Reg_Pri_Tipo_Projeto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Projeto.TabIndex = 10
        Me.Btn_Reg_Pri_Tipo_Projeto.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Projeto, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Projeto.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Projeto
        '
        Me.Btn_Reg_Ant_Tipo_Projeto.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Projeto.Location = New System.Drawing.Point(259, 72)
        Me.Btn_Reg_Ant_Tipo_Projeto.Name = "Btn_Reg_Ant_Tipo_Projeto"
        Me.Btn_Reg_Ant_Tipo_Projeto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Projeto.TabIndex = 11
        Me.Btn_Reg_Ant_Tipo_Projeto.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Projeto, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Projeto.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Projeto
        '
        Me.Btn_Reg_Prox_Tipo_Projeto.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Projeto.Location = New System.Drawing.Point(282, 72)
        Me.Btn_Reg_Prox_Tipo_Projeto.Name = "Btn_Reg_Prox_Tipo_Projeto"
        Me.Btn_Reg_Prox_Tipo_Projeto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Projeto.TabIndex = 12
        Me.Btn_Reg_Prox_Tipo_Projeto.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Projeto, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Projeto.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Projeto
        '
        Me.Btn_Reg_Ult_Tipo_Projeto.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Projeto.Location = New System.Drawing.Point(305, 72)
        Me.Btn_Reg_Ult_Tipo_Projeto.Name = "Btn_Reg_Ult_Tipo_Projeto"
        Me.Btn_Reg_Ult_Tipo_Projeto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Projeto.TabIndex = 13
        Me.Btn_Reg_Ult_Tipo_Projeto.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Projeto, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Projeto.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Projeto
        '
        Me.Btn_Cadastro_Tipo_Projeto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Projeto.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Projeto.Location = New System.Drawing.Point(328, 72)
        Me.Btn_Cadastro_Tipo_Projeto.Name = "Btn_Cadastro_Tipo_Projeto"
        Me.Btn_Cadastro_Tipo_Projeto.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Projeto.TabIndex = 14
        Me.Btn_Cadastro_Tipo_Projeto.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Projeto, "Cadastro")
        Me.Btn_Cadastro_Tipo_Projeto.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Historico, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao, Me.Tsp_Barra_Opcoes_Tsb_Atualizar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(784, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "Barra de Opções"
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
        'Tsp_Barra_Opcoes_Tsb_Historico
        '
        Me.Tsp_Barra_Opcoes_Tsb_Historico.Image = My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Historico.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Historico.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Historico.Name = "Tsp_Barra_Opcoes_Tsb_Historico"
        Me.Tsp_Barra_Opcoes_Tsb_Historico.Size = New System.Drawing.Size(59, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Historico.Text = "&Histórico"
        Me.Tsp_Barra_Opcoes_Tsb_Historico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = False
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 539)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(784, 22)
        Me.Sts_Barra_Situacao.TabIndex = 2
        Me.Sts_Barra_Situacao.Text = "StatusStrip1"
        '
        'Sts_Barra_Situacao_Tssl_Data_Cadastro
        '
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Name = "Sts_Barra_Situacao_Tssl_Data_Cadastro"
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Size = New System.Drawing.Size(140, 17)
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro.Text = "Cadastrado em:__/__/____"
        '
        'Sts_Barra_Situacao_Tssl_Ultima_Movimentacao
        '
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Name = "Sts_Barra_Situacao_Tssl_Ultima_Movimentacao"
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Size = New System.Drawing.Size(128, 17)
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao.Text = "Última Movimentação:"
        '
        'Sts_Barra_Situacao_Tssl_Usuario_Data
        '
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Name = "Sts_Barra_Situacao_Tssl_Usuario_Data"
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data.Size = New System.Drawing.Size(0, 17)
        '
        'Tsp_Barra_Opcoes_Itens
        '
        Me.Tsp_Barra_Opcoes_Itens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tsp_Barra_Opcoes_Itens.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes_Itens.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes_Itens.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao, Me.Tsp_Barra_Opcoes_Itens_Tss_Separator1, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao})
        Me.Tsp_Barra_Opcoes_Itens.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes_Itens.Name = "Tsp_Barra_Opcoes_Itens"
        Me.Tsp_Barra_Opcoes_Itens.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tsp_Barra_Opcoes_Itens.Size = New System.Drawing.Size(778, 50)
        Me.Tsp_Barra_Opcoes_Itens.TabIndex = 0
        Me.Tsp_Barra_Opcoes_Itens.Text = "Barra de Itens"
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir})
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.Image = My.Resources.Resources.poste32x32
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.Size = New System.Drawing.Size(96, 47)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.Text = "Ponto Notável"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar.Image = My.Resources.Resources.add1
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar.Text = "Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar.Image = My.Resources.Resources.remove16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar.Text = "Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir.Text = "Substituir"
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir})
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.Image = My.Resources.Resources.Un_Seccionador32x32
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.Size = New System.Drawing.Size(85, 47)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.Text = "Seccionador"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar.Image = My.Resources.Resources.add1
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar.Text = "Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar.Image = My.Resources.Resources.remove16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar.Text = "Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir.Text = "Substituir"
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir})
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.Image = My.Resources.Resources.seg_mt32x32
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.Size = New System.Drawing.Size(92, 47)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.Text = "Média Tensão"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar.Image = My.Resources.Resources.add1
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar.Text = "Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar.Image = My.Resources.Resources.remove16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar.Text = "Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir.Text = "Substituir"
        '
        'Tsp_Barra_Opcoes_Itens_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Itens_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Itens_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Itens_Tss_Separator1.Size = New System.Drawing.Size(6, 50)
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir})
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.Image = My.Resources.Resources.Un_Transformador32x32
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.Size = New System.Drawing.Size(97, 47)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.Text = "Transformador"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar.Image = My.Resources.Resources.add1
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar.Text = "Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar.Image = My.Resources.Resources.remove16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar.Text = "Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir.Text = "Substituir"
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar, Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir})
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.Image = My.Resources.Resources.seg_bt32x32
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(87, 47)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.Text = "Baixa Tensão"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar.Image = My.Resources.Resources.add1
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar.Text = "Adicionar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar.Image = My.Resources.Resources.remove16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar.Text = "Desativar"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir
        '
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir.Name = "Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir"
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir.Size = New System.Drawing.Size(125, 22)
        Me.Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir.Text = "Substituir"
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Termino)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Prevista)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Prevista)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Inicio)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Tipo_Projeto)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Pat_Dt_Termino)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Pat_Dt_Inicio)
        Me.Gbx_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Dados.Location = New System.Drawing.Point(3, 3)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(778, 154)
        Me.Gbx_Dados.TabIndex = 0
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Projeto"
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(343, 128)
        Me.Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Me.Lbl_Dt_Termino.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Dt_Termino.TabIndex = 30
        Me.Lbl_Dt_Termino.Text = "Término:"
        Me.Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Termino
        '
        Me.Dtp_Dt_Termino.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Termino.Location = New System.Drawing.Point(402, 124)
        Me.Dtp_Dt_Termino.Name = "Dtp_Dt_Termino"
        Me.Dtp_Dt_Termino.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Termino.TabIndex = 31
        '
        'Lbl_Prevista
        '
        Me.Lbl_Prevista.AutoSize = True
        Me.Lbl_Prevista.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Prevista.Location = New System.Drawing.Point(182, 128)
        Me.Lbl_Prevista.Name = "Lbl_Prevista"
        Me.Lbl_Prevista.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Prevista.TabIndex = 28
        Me.Lbl_Prevista.Text = "Previsão:"
        Me.Lbl_Prevista.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Prevista
        '
        Me.Dtp_Dt_Prevista.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Prevista.Location = New System.Drawing.Point(242, 124)
        Me.Dtp_Dt_Prevista.Name = "Dtp_Dt_Prevista"
        Me.Dtp_Dt_Prevista.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Prevista.TabIndex = 29
        '
        'Lbl_Dt_Inicio
        '
        Me.Lbl_Dt_Inicio.AutoSize = True
        Me.Lbl_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Inicio.Location = New System.Drawing.Point(6, 128)
        Me.Lbl_Dt_Inicio.Name = "Lbl_Dt_Inicio"
        Me.Lbl_Dt_Inicio.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Dt_Inicio.TabIndex = 26
        Me.Lbl_Dt_Inicio.Text = "Inicio:"
        Me.Lbl_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Inicio
        '
        Me.Dtp_Dt_Inicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inicio.Location = New System.Drawing.Point(81, 124)
        Me.Dtp_Dt_Inicio.Name = "Dtp_Dt_Inicio"
        Me.Dtp_Dt_Inicio.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inicio.TabIndex = 27
        '
        'Lbl_Id
        '
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 24)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(81, 20)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(217, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Sigla.TabIndex = 2
        Me.Lbl_Sigla.Text = "Número:"
        Me.Lbl_Sigla.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(277, 20)
        Me.Txt_Sigla.MaxLength = 50
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(431, 23)
        Me.Txt_Sigla.TabIndex = 3
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 50)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 5
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(81, 46)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(690, 23)
        Me.Txt_Descricao.TabIndex = 6
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(714, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 4
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Projeto
        '
        Me.Lbl_Tipo_Projeto.AutoSize = True
        Me.Lbl_Tipo_Projeto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Projeto.Location = New System.Drawing.Point(6, 76)
        Me.Lbl_Tipo_Projeto.Name = "Lbl_Tipo_Projeto"
        Me.Lbl_Tipo_Projeto.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Projeto.TabIndex = 7
        Me.Lbl_Tipo_Projeto.Text = "Tipo:"
        Me.Lbl_Tipo_Projeto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Projeto
        '
        Me.Txt_Id_Tipo_Projeto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Projeto.Location = New System.Drawing.Point(81, 72)
        Me.Txt_Id_Tipo_Projeto.MaxLength = 20
        Me.Txt_Id_Tipo_Projeto.Name = "Txt_Id_Tipo_Projeto"
        Me.Txt_Id_Tipo_Projeto.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Projeto.TabIndex = 8
        Me.Txt_Id_Tipo_Projeto.Text = "0"
        Me.Txt_Id_Tipo_Projeto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Projeto
        '
        Me.Txt_Sg_Tipo_Projeto.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Projeto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Projeto.Location = New System.Drawing.Point(355, 72)
        Me.Txt_Sg_Tipo_Projeto.MaxLength = 2
        Me.Txt_Sg_Tipo_Projeto.Name = "Txt_Sg_Tipo_Projeto"
        Me.Txt_Sg_Tipo_Projeto.ReadOnly = True
        Me.Txt_Sg_Tipo_Projeto.Size = New System.Drawing.Size(47, 23)
        Me.Txt_Sg_Tipo_Projeto.TabIndex = 15
        Me.Txt_Sg_Tipo_Projeto.TabStop = False
        Me.Txt_Sg_Tipo_Projeto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Projeto
        '
        Me.Txt_Ds_Tipo_Projeto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Projeto.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Projeto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Projeto.Location = New System.Drawing.Point(408, 72)
        Me.Txt_Ds_Tipo_Projeto.MaxLength = 255
        Me.Txt_Ds_Tipo_Projeto.Name = "Txt_Ds_Tipo_Projeto"
        Me.Txt_Ds_Tipo_Projeto.ReadOnly = True
        Me.Txt_Ds_Tipo_Projeto.Size = New System.Drawing.Size(363, 23)
        Me.Txt_Ds_Tipo_Projeto.TabIndex = 16
        Me.Txt_Ds_Tipo_Projeto.TabStop = False
        '
        'Txt_Dt_Termino
        '
        Me.Txt_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Termino.Location = New System.Drawing.Point(699, 98)
        Me.Txt_Dt_Termino.MaxLength = 255
        Me.Txt_Dt_Termino.Name = "Txt_Dt_Termino"
        Me.Txt_Dt_Termino.ReadOnly = True
        Me.Txt_Dt_Termino.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Termino.TabIndex = 25
        Me.Txt_Dt_Termino.TabStop = False
        Me.Txt_Dt_Termino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Dt_Inicio
        '
        Me.Txt_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Inicio.Location = New System.Drawing.Point(602, 98)
        Me.Txt_Dt_Inicio.MaxLength = 255
        Me.Txt_Dt_Inicio.Name = "Txt_Dt_Inicio"
        Me.Txt_Dt_Inicio.ReadOnly = True
        Me.Txt_Dt_Inicio.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Inicio.TabIndex = 23
        Me.Txt_Dt_Inicio.TabStop = False
        Me.Txt_Dt_Inicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Id_Pat
        '
        Me.Lbl_Id_Pat.AutoSize = True
        Me.Lbl_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Pat.Location = New System.Drawing.Point(6, 102)
        Me.Lbl_Id_Pat.Name = "Lbl_Id_Pat"
        Me.Lbl_Id_Pat.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Id_Pat.TabIndex = 17
        Me.Lbl_Id_Pat.Text = "Patrimônio:"
        Me.Lbl_Id_Pat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(236, 98)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 20
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(213, 98)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 19
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Txt_Id_Pat
        '
        Me.Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat.Location = New System.Drawing.Point(81, 98)
        Me.Txt_Id_Pat.MaxLength = 20
        Me.Txt_Id_Pat.Name = "Txt_Id_Pat"
        Me.Txt_Id_Pat.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat.TabIndex = 18
        Me.Txt_Id_Pat.Text = "0"
        Me.Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Pat
        '
        Me.Txt_Ds_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Pat.Location = New System.Drawing.Point(260, 98)
        Me.Txt_Ds_Pat.MaxLength = 255
        Me.Txt_Ds_Pat.Name = "Txt_Ds_Pat"
        Me.Txt_Ds_Pat.ReadOnly = True
        Me.Txt_Ds_Pat.Size = New System.Drawing.Size(315, 23)
        Me.Txt_Ds_Pat.TabIndex = 21
        Me.Txt_Ds_Pat.TabStop = False
        '
        'Lbl_Pat_Dt_Termino
        '
        Me.Lbl_Pat_Dt_Termino.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Pat_Dt_Termino.AutoSize = True
        Me.Lbl_Pat_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Dt_Termino.Location = New System.Drawing.Point(674, 102)
        Me.Lbl_Pat_Dt_Termino.Name = "Lbl_Pat_Dt_Termino"
        Me.Lbl_Pat_Dt_Termino.Size = New System.Drawing.Size(25, 15)
        Me.Lbl_Pat_Dt_Termino.TabIndex = 24
        Me.Lbl_Pat_Dt_Termino.Text = "Até"
        Me.Lbl_Pat_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Pat_Dt_Inicio
        '
        Me.Lbl_Pat_Dt_Inicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Pat_Dt_Inicio.AutoSize = True
        Me.Lbl_Pat_Dt_Inicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Dt_Inicio.Location = New System.Drawing.Point(581, 102)
        Me.Lbl_Pat_Dt_Inicio.Name = "Lbl_Pat_Dt_Inicio"
        Me.Lbl_Pat_Dt_Inicio.Size = New System.Drawing.Size(21, 15)
        Me.Lbl_Pat_Dt_Inicio.TabIndex = 22
        Me.Lbl_Pat_Dt_Inicio.Text = "De"
        Me.Lbl_Pat_Dt_Inicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Prj_Un_Seccionador)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Prj_Un_Transformador)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao)
        Me.Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados.Location = New System.Drawing.Point(3, 53)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(772, 263)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Prj_Ponto_Notavel
        '
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.Controls.Add(Me.Dwg_Prj_Ponto_Notavel)
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.Name = "Tcl_Dados_Tpg_Prj_Ponto_Notavel"
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.Size = New System.Drawing.Size(764, 235)
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.TabIndex = 0
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.Text = "Ponto Notável"
        '
        'Dwg_Prj_Ponto_Notavel
        '
        Me.Dwg_Prj_Ponto_Notavel.AllowUserToOrderColumns = True
        Me.Dwg_Prj_Ponto_Notavel.AllowUserToResizeRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Prj_Ponto_Notavel.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.Dwg_Prj_Ponto_Notavel.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Ponto_Notavel.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Prj_Ponto_Notavel.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Prj_Ponto_Notavel.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Dwg_Prj_Ponto_Notavel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Prj_Ponto_Notavel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Prj_Ponto_Notavel.EnableHeadersVisualStyles = False
        Me.Dwg_Prj_Ponto_Notavel.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Ponto_Notavel.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Prj_Ponto_Notavel.MultiSelect = False
        Me.Dwg_Prj_Ponto_Notavel.Name = "Dwg_Prj_Ponto_Notavel"
        Me.Dwg_Prj_Ponto_Notavel.ReadOnly = True
        Me.Dwg_Prj_Ponto_Notavel.RowHeadersVisible = False
        Me.Dwg_Prj_Ponto_Notavel.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Prj_Ponto_Notavel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Prj_Ponto_Notavel.ShowCellToolTips = False
        Me.Dwg_Prj_Ponto_Notavel.Size = New System.Drawing.Size(758, 229)
        Me.Dwg_Prj_Ponto_Notavel.TabIndex = 0
        Me.Dwg_Prj_Ponto_Notavel.TabStop = False
        '
        'Tcl_Dados_Tpg_Prj_Un_Seccionador
        '
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.Controls.Add(Me.Dwg_Prj_Eq_Seccionador)
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.Name = "Tcl_Dados_Tpg_Prj_Un_Seccionador"
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.Size = New System.Drawing.Size(764, 235)
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.TabIndex = 1
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.Text = "Seccionador"
        '
        'Dwg_Prj_Eq_Seccionador
        '
        Me.Dwg_Prj_Eq_Seccionador.AllowUserToOrderColumns = True
        Me.Dwg_Prj_Eq_Seccionador.AllowUserToResizeRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Prj_Eq_Seccionador.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.Dwg_Prj_Eq_Seccionador.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Eq_Seccionador.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Prj_Eq_Seccionador.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Prj_Eq_Seccionador.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.Dwg_Prj_Eq_Seccionador.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Prj_Eq_Seccionador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Prj_Eq_Seccionador.EnableHeadersVisualStyles = False
        Me.Dwg_Prj_Eq_Seccionador.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Eq_Seccionador.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Prj_Eq_Seccionador.MultiSelect = False
        Me.Dwg_Prj_Eq_Seccionador.Name = "Dwg_Prj_Eq_Seccionador"
        Me.Dwg_Prj_Eq_Seccionador.ReadOnly = True
        Me.Dwg_Prj_Eq_Seccionador.RowHeadersVisible = False
        Me.Dwg_Prj_Eq_Seccionador.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Prj_Eq_Seccionador.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Prj_Eq_Seccionador.ShowCellToolTips = False
        Me.Dwg_Prj_Eq_Seccionador.Size = New System.Drawing.Size(758, 229)
        Me.Dwg_Prj_Eq_Seccionador.TabIndex = 0
        Me.Dwg_Prj_Eq_Seccionador.TabStop = False
        '
        'Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao
        '
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.Controls.Add(Me.Dwg_Prj_Segmento_Media_Tensao)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.Name = "Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao"
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.Size = New System.Drawing.Size(764, 235)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.TabIndex = 2
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.Text = "Média Tensão"
        '
        'Dwg_Prj_Segmento_Media_Tensao
        '
        Me.Dwg_Prj_Segmento_Media_Tensao.AllowUserToOrderColumns = True
        Me.Dwg_Prj_Segmento_Media_Tensao.AllowUserToResizeRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Prj_Segmento_Media_Tensao.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.Dwg_Prj_Segmento_Media_Tensao.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Segmento_Media_Tensao.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Prj_Segmento_Media_Tensao.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Prj_Segmento_Media_Tensao.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Dwg_Prj_Segmento_Media_Tensao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Prj_Segmento_Media_Tensao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Prj_Segmento_Media_Tensao.EnableHeadersVisualStyles = False
        Me.Dwg_Prj_Segmento_Media_Tensao.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Segmento_Media_Tensao.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Prj_Segmento_Media_Tensao.MultiSelect = False
        Me.Dwg_Prj_Segmento_Media_Tensao.Name = "Dwg_Prj_Segmento_Media_Tensao"
        Me.Dwg_Prj_Segmento_Media_Tensao.ReadOnly = True
        Me.Dwg_Prj_Segmento_Media_Tensao.RowHeadersVisible = False
        Me.Dwg_Prj_Segmento_Media_Tensao.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Prj_Segmento_Media_Tensao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Prj_Segmento_Media_Tensao.ShowCellToolTips = False
        Me.Dwg_Prj_Segmento_Media_Tensao.Size = New System.Drawing.Size(758, 229)
        Me.Dwg_Prj_Segmento_Media_Tensao.TabIndex = 0
        Me.Dwg_Prj_Segmento_Media_Tensao.TabStop = False
        '
        'Tcl_Dados_Tpg_Prj_Un_Transformador
        '
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.Controls.Add(Me.Dwg_Prj_Eq_Transformador)
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.Name = "Tcl_Dados_Tpg_Prj_Un_Transformador"
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.Size = New System.Drawing.Size(764, 235)
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.TabIndex = 3
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.Text = "Transformador"
        '
        'Dwg_Prj_Eq_Transformador
        '
        Me.Dwg_Prj_Eq_Transformador.AllowUserToOrderColumns = True
        Me.Dwg_Prj_Eq_Transformador.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Prj_Eq_Transformador.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.Dwg_Prj_Eq_Transformador.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Eq_Transformador.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Prj_Eq_Transformador.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Prj_Eq_Transformador.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.Dwg_Prj_Eq_Transformador.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Prj_Eq_Transformador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Prj_Eq_Transformador.EnableHeadersVisualStyles = False
        Me.Dwg_Prj_Eq_Transformador.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Eq_Transformador.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Prj_Eq_Transformador.MultiSelect = False
        Me.Dwg_Prj_Eq_Transformador.Name = "Dwg_Prj_Eq_Transformador"
        Me.Dwg_Prj_Eq_Transformador.ReadOnly = True
        Me.Dwg_Prj_Eq_Transformador.RowHeadersVisible = False
        Me.Dwg_Prj_Eq_Transformador.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Prj_Eq_Transformador.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Prj_Eq_Transformador.ShowCellToolTips = False
        Me.Dwg_Prj_Eq_Transformador.Size = New System.Drawing.Size(758, 229)
        Me.Dwg_Prj_Eq_Transformador.TabIndex = 0
        Me.Dwg_Prj_Eq_Transformador.TabStop = False
        '
        'Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao
        '
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.Controls.Add(Me.Dwg_Prj_Segmento_Baixa_Tensao)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.Name = "Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao"
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(764, 235)
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.TabIndex = 4
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.Text = "Baixa Tensão"
        '
        'Dwg_Prj_Segmento_Baixa_Tensao
        '
        Me.Dwg_Prj_Segmento_Baixa_Tensao.AllowUserToOrderColumns = True
        Me.Dwg_Prj_Segmento_Baixa_Tensao.AllowUserToResizeRows = False
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Dwg_Prj_Segmento_Baixa_Tensao.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        Me.Dwg_Prj_Segmento_Baixa_Tensao.BackgroundColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Segmento_Baixa_Tensao.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dwg_Prj_Segmento_Baixa_Tensao.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Dwg_Prj_Segmento_Baixa_Tensao.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.Dwg_Prj_Segmento_Baixa_Tensao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Prj_Segmento_Baixa_Tensao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Prj_Segmento_Baixa_Tensao.EnableHeadersVisualStyles = False
        Me.Dwg_Prj_Segmento_Baixa_Tensao.GridColor = System.Drawing.SystemColors.Window
        Me.Dwg_Prj_Segmento_Baixa_Tensao.Location = New System.Drawing.Point(3, 3)
        Me.Dwg_Prj_Segmento_Baixa_Tensao.MultiSelect = False
        Me.Dwg_Prj_Segmento_Baixa_Tensao.Name = "Dwg_Prj_Segmento_Baixa_Tensao"
        Me.Dwg_Prj_Segmento_Baixa_Tensao.ReadOnly = True
        Me.Dwg_Prj_Segmento_Baixa_Tensao.RowHeadersVisible = False
        Me.Dwg_Prj_Segmento_Baixa_Tensao.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dwg_Prj_Segmento_Baixa_Tensao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Prj_Segmento_Baixa_Tensao.ShowCellToolTips = False
        Me.Dwg_Prj_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(758, 229)
        Me.Dwg_Prj_Segmento_Baixa_Tensao.TabIndex = 0
        Me.Dwg_Prj_Segmento_Baixa_Tensao.TabStop = False
        '
        'Tlp_Manager
        '
        Me.Tlp_Manager.ColumnCount = 1
        Me.Tlp_Manager.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Manager.Controls.Add(Me.Tlp_Itens, 0, 1)
        Me.Tlp_Manager.Controls.Add(Me.Gbx_Dados, 0, 0)
        Me.Tlp_Manager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Manager.Location = New System.Drawing.Point(0, 54)
        Me.Tlp_Manager.Name = "Tlp_Manager"
        Me.Tlp_Manager.RowCount = 2
        Me.Tlp_Manager.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.Tlp_Manager.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Manager.Size = New System.Drawing.Size(784, 485)
        Me.Tlp_Manager.TabIndex = 1
        '
        'Tlp_Itens
        '
        Me.Tlp_Itens.ColumnCount = 1
        Me.Tlp_Itens.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Itens.Controls.Add(Me.Tsp_Barra_Opcoes_Itens, 0, 0)
        Me.Tlp_Itens.Controls.Add(Me.Tcl_Dados, 0, 1)
        Me.Tlp_Itens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Itens.Location = New System.Drawing.Point(3, 163)
        Me.Tlp_Itens.Name = "Tlp_Itens"
        Me.Tlp_Itens.RowCount = 2
        Me.Tlp_Itens.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.Tlp_Itens.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Tlp_Itens.Size = New System.Drawing.Size(778, 319)
        Me.Tlp_Itens.TabIndex = 1
        '
        'Tsp_Barra_Opcoes_Tsb_Atualizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Image = My.Resources.Resources.Refresh32x32
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Name = "Tsp_Barra_Opcoes_Tsb_Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Text = "&Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ToolTipText = "Atualizar (Alt + A ou F5)"
        '
        'Frm_Cadastro_Prj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.Tlp_Manager)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "Frm_Cadastro_Prj"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Projeto"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tsp_Barra_Opcoes_Itens.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes_Itens.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel.ResumeLayout(False)
        CType(Me.Dwg_Prj_Ponto_Notavel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Prj_Un_Seccionador.ResumeLayout(False)
        CType(Me.Dwg_Prj_Eq_Seccionador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao.ResumeLayout(False)
        CType(Me.Dwg_Prj_Segmento_Media_Tensao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Prj_Un_Transformador.ResumeLayout(False)
        CType(Me.Dwg_Prj_Eq_Transformador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao.ResumeLayout(False)
        CType(Me.Dwg_Prj_Segmento_Baixa_Tensao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tlp_Manager.ResumeLayout(False)
        Me.Tlp_Itens.ResumeLayout(False)
        Me.Tlp_Itens.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
