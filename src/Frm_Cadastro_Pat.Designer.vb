<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Cadastro_Pat
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton()
        Me.Gbx_Pat_Det = New System.Windows.Forms.GroupBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Btn_Limpa_Ordem_Bd_Vida = New System.Windows.Forms.Button()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Ordem_Bd_Vida = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Lbl_Cod_Ordem_Bd_Vida = New System.Windows.Forms.Label()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Lbl_Sub_Ordem_Bd_Vida = New System.Windows.Forms.Label()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Lbl_Id_Orcamento_String_Bd_Vida = New System.Windows.Forms.Label()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Lbl_Ds_Ordem_Bd_Vida = New System.Windows.Forms.Label()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Lbl_Motivo_Bd_Vida = New System.Windows.Forms.Label()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Lbl_Beneficiado_Bd_Vida = New System.Windows.Forms.Label()
        Me.Txt_Descricao_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Motivo_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Beneficiado_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Orcamento_String_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Modelo_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Sub_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Cod_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida = New System.Windows.Forms.Label()
        Me.Lbl_Periodo = New System.Windows.Forms.Label()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Dtp_Dt_Termino = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Inicio = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Tipo_Patrimonio = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Patrimonio = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Patrimonio = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Patrimonio = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Patrimonio = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Patrimonio = New System.Windows.Forms.Button()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados_Pat_Det = New System.Windows.Forms.GroupBox()
        Me.Dwg_Pat_Det = New System.Windows.Forms.DataGridView()
        Me.Tsp_Barra_Sub_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Sub_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Patrimonio = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Patrimonio = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Patrimonio = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Patrimonio = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Pat_Det.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados_Pat_Det.SuspendLayout()
        CType(Me.Dwg_Pat_Det, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tsp_Barra_Sub_Opcoes.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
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
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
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
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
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
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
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
        'Gbx_Pat_Det
        '
        Me.Gbx_Pat_Det.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Id_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Limpa_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Localiza_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Localiza_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Cod_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Reg_Pri_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Sub_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Reg_Ant_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Id_Orcamento_String_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Reg_Prox_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Ds_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Reg_Ult_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Motivo_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Btn_Cadastro_Regiao)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Beneficiado_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Descricao_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Motivo_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Acoc_Dt_Emissao_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Beneficiado_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Id_Orcamento_String_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Modelo_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Id_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Sub_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Txt_Cod_Ordem_Bd_Vida)
        Me.Gbx_Pat_Det.Controls.Add(Me.Lbl_Acoc_Dt_Emissao_Bd_Vida)
        Me.Gbx_Pat_Det.Location = New System.Drawing.Point(5, 164)
        Me.Gbx_Pat_Det.Name = "Gbx_Pat_Det"
        Me.Gbx_Pat_Det.Size = New System.Drawing.Size(921, 164)
        Me.Gbx_Pat_Det.TabIndex = 2
        Me.Gbx_Pat_Det.TabStop = False
        Me.Gbx_Pat_Det.Text = "Ordens em Curso"
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(6, 134)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 19
        Me.Lbl_Regiao.Text = "Região:"
        Me.Lbl_Regiao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat
        '
        Me.Txt_Id_Pat.Enabled = False
        Me.Txt_Id_Pat.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat.Location = New System.Drawing.Point(829, 102)
        Me.Txt_Id_Pat.MaxLength = 20
        Me.Txt_Id_Pat.Name = "Txt_Id_Pat"
        Me.Txt_Id_Pat.ReadOnly = True
        Me.Txt_Id_Pat.Size = New System.Drawing.Size(85, 22)
        Me.Txt_Id_Pat.TabIndex = 18
        Me.Txt_Id_Pat.TabStop = False
        Me.Txt_Id_Pat.Text = "0"
        Me.Txt_Id_Pat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Pat.Visible = False
        '
        'Txt_Id_Regiao
        '
        Me.Txt_Id_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao.Location = New System.Drawing.Point(73, 130)
        Me.Txt_Id_Regiao.MaxLength = 20
        Me.Txt_Id_Regiao.Name = "Txt_Id_Regiao"
        Me.Txt_Id_Regiao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao.TabIndex = 20
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao
        '
        Me.Txt_Sg_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao.Location = New System.Drawing.Point(349, 130)
        Me.Txt_Sg_Regiao.MaxLength = 2
        Me.Txt_Sg_Regiao.Name = "Txt_Sg_Regiao"
        Me.Txt_Sg_Regiao.ReadOnly = True
        Me.Txt_Sg_Regiao.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao.TabIndex = 27
        Me.Txt_Sg_Regiao.TabStop = False
        Me.Txt_Sg_Regiao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Limpa_Ordem_Bd_Vida
        '
        Me.Btn_Limpa_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Limpa_Ordem_Bd_Vida.Image = My.Resources.Resources.remove16x16
        Me.Btn_Limpa_Ordem_Bd_Vida.Location = New System.Drawing.Point(201, 17)
        Me.Btn_Limpa_Ordem_Bd_Vida.Name = "Btn_Limpa_Ordem_Bd_Vida"
        Me.Btn_Limpa_Ordem_Bd_Vida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Limpa_Ordem_Bd_Vida.TabIndex = 3
        Me.Btn_Limpa_Ordem_Bd_Vida.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Limpa_Ordem_Bd_Vida, "Limpar")
        Me.Btn_Limpa_Ordem_Bd_Vida.UseVisualStyleBackColor = True
        '
        'Txt_Ds_Regiao
        '
        Me.Txt_Ds_Regiao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao.Location = New System.Drawing.Point(388, 130)
        Me.Txt_Ds_Regiao.MaxLength = 255
        Me.Txt_Ds_Regiao.Name = "Txt_Ds_Regiao"
        Me.Txt_Ds_Regiao.ReadOnly = True
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(526, 23)
        Me.Txt_Ds_Regiao.TabIndex = 28
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Btn_Localiza_Ordem_Bd_Vida
        '
        Me.Btn_Localiza_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Ordem_Bd_Vida.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Ordem_Bd_Vida.Location = New System.Drawing.Point(178, 17)
        Me.Btn_Localiza_Ordem_Bd_Vida.Name = "Btn_Localiza_Ordem_Bd_Vida"
        Me.Btn_Localiza_Ordem_Bd_Vida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Ordem_Bd_Vida.TabIndex = 2
        Me.Btn_Localiza_Ordem_Bd_Vida.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Ordem_Bd_Vida, "Localizar")
        Me.Btn_Localiza_Ordem_Bd_Vida.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(207, 130)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 21
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Lbl_Cod_Ordem_Bd_Vida
        '
        Me.Lbl_Cod_Ordem_Bd_Vida.AutoSize = True
        Me.Lbl_Cod_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cod_Ordem_Bd_Vida.Location = New System.Drawing.Point(225, 21)
        Me.Lbl_Cod_Ordem_Bd_Vida.Name = "Lbl_Cod_Ordem_Bd_Vida"
        Me.Lbl_Cod_Ordem_Bd_Vida.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Cod_Ordem_Bd_Vida.TabIndex = 4
        Me.Lbl_Cod_Ordem_Bd_Vida.Text = "Ordem:"
        Me.Lbl_Cod_Ordem_Bd_Vida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(230, 130)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 22
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Lbl_Sub_Ordem_Bd_Vida
        '
        Me.Lbl_Sub_Ordem_Bd_Vida.AutoSize = True
        Me.Lbl_Sub_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Bd_Vida.Location = New System.Drawing.Point(373, 21)
        Me.Lbl_Sub_Ordem_Bd_Vida.Name = "Lbl_Sub_Ordem_Bd_Vida"
        Me.Lbl_Sub_Ordem_Bd_Vida.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Sub_Ordem_Bd_Vida.TabIndex = 6
        Me.Lbl_Sub_Ordem_Bd_Vida.Text = "Sub.:"
        Me.Lbl_Sub_Ordem_Bd_Vida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(253, 130)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 23
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Lbl_Id_Orcamento_String_Bd_Vida
        '
        Me.Lbl_Id_Orcamento_String_Bd_Vida.AutoSize = True
        Me.Lbl_Id_Orcamento_String_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Orcamento_String_Bd_Vida.Location = New System.Drawing.Point(620, 21)
        Me.Lbl_Id_Orcamento_String_Bd_Vida.Name = "Lbl_Id_Orcamento_String_Bd_Vida"
        Me.Lbl_Id_Orcamento_String_Bd_Vida.Size = New System.Drawing.Size(70, 15)
        Me.Lbl_Id_Orcamento_String_Bd_Vida.TabIndex = 8
        Me.Lbl_Id_Orcamento_String_Bd_Vida.Text = "Orçamento:"
        Me.Lbl_Id_Orcamento_String_Bd_Vida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(276, 130)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 24
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Lbl_Ds_Ordem_Bd_Vida
        '
        Me.Lbl_Ds_Ordem_Bd_Vida.AutoSize = True
        Me.Lbl_Ds_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Ordem_Bd_Vida.Location = New System.Drawing.Point(6, 107)
        Me.Lbl_Ds_Ordem_Bd_Vida.Name = "Lbl_Ds_Ordem_Bd_Vida"
        Me.Lbl_Ds_Ordem_Bd_Vida.Size = New System.Drawing.Size(59, 13)
        Me.Lbl_Ds_Ordem_Bd_Vida.TabIndex = 16
        Me.Lbl_Ds_Ordem_Bd_Vida.Text = "Descrição:"
        Me.Lbl_Ds_Ordem_Bd_Vida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(299, 130)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 25
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Lbl_Motivo_Bd_Vida
        '
        Me.Lbl_Motivo_Bd_Vida.AutoSize = True
        Me.Lbl_Motivo_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Motivo_Bd_Vida.Location = New System.Drawing.Point(6, 79)
        Me.Lbl_Motivo_Bd_Vida.Name = "Lbl_Motivo_Bd_Vida"
        Me.Lbl_Motivo_Bd_Vida.Size = New System.Drawing.Size(46, 13)
        Me.Lbl_Motivo_Bd_Vida.TabIndex = 14
        Me.Lbl_Motivo_Bd_Vida.Text = "Motivo:"
        Me.Lbl_Motivo_Bd_Vida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(322, 130)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 26
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Lbl_Beneficiado_Bd_Vida
        '
        Me.Lbl_Beneficiado_Bd_Vida.AutoSize = True
        Me.Lbl_Beneficiado_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Beneficiado_Bd_Vida.Location = New System.Drawing.Point(6, 51)
        Me.Lbl_Beneficiado_Bd_Vida.Name = "Lbl_Beneficiado_Bd_Vida"
        Me.Lbl_Beneficiado_Bd_Vida.Size = New System.Drawing.Size(42, 13)
        Me.Lbl_Beneficiado_Bd_Vida.TabIndex = 12
        Me.Lbl_Beneficiado_Bd_Vida.Text = "Benef.:"
        Me.Lbl_Beneficiado_Bd_Vida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Descricao_Bd_Vida
        '
        Me.Txt_Descricao_Bd_Vida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao_Bd_Vida.Location = New System.Drawing.Point(73, 102)
        Me.Txt_Descricao_Bd_Vida.MaxLength = 255
        Me.Txt_Descricao_Bd_Vida.Name = "Txt_Descricao_Bd_Vida"
        Me.Txt_Descricao_Bd_Vida.ReadOnly = True
        Me.Txt_Descricao_Bd_Vida.Size = New System.Drawing.Size(841, 22)
        Me.Txt_Descricao_Bd_Vida.TabIndex = 17
        Me.Txt_Descricao_Bd_Vida.TabStop = False
        '
        'Txt_Motivo_Bd_Vida
        '
        Me.Txt_Motivo_Bd_Vida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Motivo_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Motivo_Bd_Vida.Location = New System.Drawing.Point(73, 74)
        Me.Txt_Motivo_Bd_Vida.MaxLength = 150
        Me.Txt_Motivo_Bd_Vida.Name = "Txt_Motivo_Bd_Vida"
        Me.Txt_Motivo_Bd_Vida.ReadOnly = True
        Me.Txt_Motivo_Bd_Vida.Size = New System.Drawing.Size(841, 22)
        Me.Txt_Motivo_Bd_Vida.TabIndex = 15
        Me.Txt_Motivo_Bd_Vida.TabStop = False
        '
        'Txt_Acoc_Dt_Emissao_Bd_Vida
        '
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.Location = New System.Drawing.Point(829, 17)
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.MaxLength = 15
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.Name = "Txt_Acoc_Dt_Emissao_Bd_Vida"
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.ReadOnly = True
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.Size = New System.Drawing.Size(85, 23)
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.TabIndex = 11
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.TabStop = False
        Me.Txt_Acoc_Dt_Emissao_Bd_Vida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Beneficiado_Bd_Vida
        '
        Me.Txt_Beneficiado_Bd_Vida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Beneficiado_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Beneficiado_Bd_Vida.Location = New System.Drawing.Point(73, 46)
        Me.Txt_Beneficiado_Bd_Vida.MaxLength = 150
        Me.Txt_Beneficiado_Bd_Vida.Name = "Txt_Beneficiado_Bd_Vida"
        Me.Txt_Beneficiado_Bd_Vida.ReadOnly = True
        Me.Txt_Beneficiado_Bd_Vida.Size = New System.Drawing.Size(841, 22)
        Me.Txt_Beneficiado_Bd_Vida.TabIndex = 13
        Me.Txt_Beneficiado_Bd_Vida.TabStop = False
        '
        'Txt_Id_Orcamento_String_Bd_Vida
        '
        Me.Txt_Id_Orcamento_String_Bd_Vida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Orcamento_String_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Orcamento_String_Bd_Vida.Location = New System.Drawing.Point(690, 17)
        Me.Txt_Id_Orcamento_String_Bd_Vida.MaxLength = 15
        Me.Txt_Id_Orcamento_String_Bd_Vida.Name = "Txt_Id_Orcamento_String_Bd_Vida"
        Me.Txt_Id_Orcamento_String_Bd_Vida.ReadOnly = True
        Me.Txt_Id_Orcamento_String_Bd_Vida.Size = New System.Drawing.Size(80, 23)
        Me.Txt_Id_Orcamento_String_Bd_Vida.TabIndex = 9
        Me.Txt_Id_Orcamento_String_Bd_Vida.TabStop = False
        '
        'Txt_Modelo_Ordem_Bd_Vida
        '
        Me.Txt_Modelo_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Modelo_Ordem_Bd_Vida.Location = New System.Drawing.Point(138, 17)
        Me.Txt_Modelo_Ordem_Bd_Vida.MaxLength = 3
        Me.Txt_Modelo_Ordem_Bd_Vida.Name = "Txt_Modelo_Ordem_Bd_Vida"
        Me.Txt_Modelo_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Modelo_Ordem_Bd_Vida.Size = New System.Drawing.Size(38, 23)
        Me.Txt_Modelo_Ordem_Bd_Vida.TabIndex = 1
        Me.Txt_Modelo_Ordem_Bd_Vida.TabStop = False
        Me.Txt_Modelo_Ordem_Bd_Vida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Id_Ordem_Bd_Vida
        '
        Me.Txt_Id_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Bd_Vida.Location = New System.Drawing.Point(6, 17)
        Me.Txt_Id_Ordem_Bd_Vida.MaxLength = 20
        Me.Txt_Id_Ordem_Bd_Vida.Name = "Txt_Id_Ordem_Bd_Vida"
        Me.Txt_Id_Ordem_Bd_Vida.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Ordem_Bd_Vida.TabIndex = 0
        Me.Txt_Id_Ordem_Bd_Vida.Text = "0"
        Me.Txt_Id_Ordem_Bd_Vida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sub_Ordem_Bd_Vida
        '
        Me.Txt_Sub_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Bd_Vida.Location = New System.Drawing.Point(406, 17)
        Me.Txt_Sub_Ordem_Bd_Vida.MaxLength = 20
        Me.Txt_Sub_Ordem_Bd_Vida.Name = "Txt_Sub_Ordem_Bd_Vida"
        Me.Txt_Sub_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Sub_Ordem_Bd_Vida.Size = New System.Drawing.Size(208, 23)
        Me.Txt_Sub_Ordem_Bd_Vida.TabIndex = 7
        Me.Txt_Sub_Ordem_Bd_Vida.TabStop = False
        '
        'Txt_Cod_Ordem_Bd_Vida
        '
        Me.Txt_Cod_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cod_Ordem_Bd_Vida.Location = New System.Drawing.Point(272, 17)
        Me.Txt_Cod_Ordem_Bd_Vida.MaxLength = 10
        Me.Txt_Cod_Ordem_Bd_Vida.Name = "Txt_Cod_Ordem_Bd_Vida"
        Me.Txt_Cod_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Cod_Ordem_Bd_Vida.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Cod_Ordem_Bd_Vida.TabIndex = 5
        Me.Txt_Cod_Ordem_Bd_Vida.TabStop = False
        '
        'Lbl_Acoc_Dt_Emissao_Bd_Vida
        '
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.AutoSize = True
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.Location = New System.Drawing.Point(776, 21)
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.Name = "Lbl_Acoc_Dt_Emissao_Bd_Vida"
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.TabIndex = 10
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.Text = "Emissão:"
        Me.Lbl_Acoc_Dt_Emissao_Bd_Vida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Periodo
        '
        Me.Lbl_Periodo.AutoSize = True
        Me.Lbl_Periodo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Periodo.Location = New System.Drawing.Point(6, 77)
        Me.Lbl_Periodo.Name = "Lbl_Periodo"
        Me.Lbl_Periodo.Size = New System.Drawing.Size(51, 15)
        Me.Lbl_Periodo.TabIndex = 14
        Me.Lbl_Periodo.Text = "Período:"
        Me.Lbl_Periodo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Id
        '
        Me.Lbl_Id.AutoSize = True
        Me.Lbl_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id.Name = "Lbl_Id"
        Me.Lbl_Id.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id.TabIndex = 0
        Me.Lbl_Id.Text = "Código:"
        Me.Lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(63, 19)
        Me.Txt_Id.MaxLength = 20
        Me.Txt_Id.Name = "Txt_Id"
        Me.Txt_Id.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id.TabIndex = 1
        Me.Txt_Id.Text = "0"
        Me.Txt_Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(199, 19)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(652, 23)
        Me.Txt_Descricao.TabIndex = 2
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(857, 21)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 3
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Dtp_Dt_Termino
        '
        Me.Dtp_Dt_Termino.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Termino.Location = New System.Drawing.Point(199, 73)
        Me.Dtp_Dt_Termino.Name = "Dtp_Dt_Termino"
        Me.Dtp_Dt_Termino.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Termino.TabIndex = 17
        '
        'Dtp_Dt_Inicio
        '
        Me.Dtp_Dt_Inicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Inicio.Location = New System.Drawing.Point(63, 73)
        Me.Dtp_Dt_Inicio.Name = "Dtp_Dt_Inicio"
        Me.Dtp_Dt_Inicio.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Inicio.TabIndex = 15
        '
        'Lbl_Dt_Termino
        '
        Me.Lbl_Dt_Termino.AutoSize = True
        Me.Lbl_Dt_Termino.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Termino.Location = New System.Drawing.Point(164, 77)
        Me.Lbl_Dt_Termino.Name = "Lbl_Dt_Termino"
        Me.Lbl_Dt_Termino.Size = New System.Drawing.Size(28, 15)
        Me.Lbl_Dt_Termino.TabIndex = 16
        Me.Lbl_Dt_Termino.Text = "Até:"
        Me.Lbl_Dt_Termino.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Patrimonio
        '
        Me.Btn_Reg_Ult_Tipo_Patrimonio.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Patrimonio.Location = New System.Drawing.Point(291, 46)
        Me.Btn_Reg_Ult_Tipo_Patrimonio.Name = "Btn_Reg_Ult_Tipo_Patrimonio"
        Me.Btn_Reg_Ult_Tipo_Patrimonio.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Patrimonio.TabIndex = 10
        Me.Btn_Reg_Ult_Tipo_Patrimonio.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Patrimonio, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Patrimonio.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Patrimonio
        '
        Me.Btn_Reg_Pri_Tipo_Patrimonio.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Patrimonio.Location = New System.Drawing.Point(222, 46)
        Me.Btn_Reg_Pri_Tipo_Patrimonio.Name = "Btn_Reg_Pri_Tipo_Patrimonio"
        Me.Btn_Reg_Pri_Tipo_Patrimonio.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Patrimonio.TabIndex = 7
        Me.Btn_Reg_Pri_Tipo_Patrimonio.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Patrimonio, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Patrimonio.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Patrimonio
        '
        Me.Btn_Reg_Prox_Tipo_Patrimonio.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Patrimonio.Location = New System.Drawing.Point(268, 46)
        Me.Btn_Reg_Prox_Tipo_Patrimonio.Name = "Btn_Reg_Prox_Tipo_Patrimonio"
        Me.Btn_Reg_Prox_Tipo_Patrimonio.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Patrimonio.TabIndex = 9
        Me.Btn_Reg_Prox_Tipo_Patrimonio.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Patrimonio, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Patrimonio.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Patrimonio
        '
        Me.Btn_Reg_Ant_Tipo_Patrimonio.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Patrimonio.Location = New System.Drawing.Point(245, 46)
        Me.Btn_Reg_Ant_Tipo_Patrimonio.Name = "Btn_Reg_Ant_Tipo_Patrimonio"
        Me.Btn_Reg_Ant_Tipo_Patrimonio.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Patrimonio.TabIndex = 8
        Me.Btn_Reg_Ant_Tipo_Patrimonio.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Patrimonio, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Patrimonio.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Patrimonio
        '
        Me.Btn_Cadastro_Tipo_Patrimonio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Patrimonio.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Patrimonio.Location = New System.Drawing.Point(314, 46)
        Me.Btn_Cadastro_Tipo_Patrimonio.Name = "Btn_Cadastro_Tipo_Patrimonio"
        Me.Btn_Cadastro_Tipo_Patrimonio.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Patrimonio.TabIndex = 11
        Me.Btn_Cadastro_Tipo_Patrimonio.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Patrimonio, "Cadastro")
        Me.Btn_Cadastro_Tipo_Patrimonio.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Patrimonio
        '
        Me.Btn_Localiza_Tipo_Patrimonio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Patrimonio.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Patrimonio.Location = New System.Drawing.Point(199, 46)
        Me.Btn_Localiza_Tipo_Patrimonio.Name = "Btn_Localiza_Tipo_Patrimonio"
        Me.Btn_Localiza_Tipo_Patrimonio.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Patrimonio.TabIndex = 6
        Me.Btn_Localiza_Tipo_Patrimonio.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Patrimonio, "Localiza")
        Me.Btn_Localiza_Tipo_Patrimonio.UseVisualStyleBackColor = True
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
        'Gbx_Dados_Pat_Det
        '
        Me.Gbx_Dados_Pat_Det.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados_Pat_Det.Controls.Add(Me.Dwg_Pat_Det)
        Me.Gbx_Dados_Pat_Det.Controls.Add(Me.Tsp_Barra_Sub_Opcoes)
        Me.Gbx_Dados_Pat_Det.Location = New System.Drawing.Point(5, 334)
        Me.Gbx_Dados_Pat_Det.Name = "Gbx_Dados_Pat_Det"
        Me.Gbx_Dados_Pat_Det.Size = New System.Drawing.Size(921, 202)
        Me.Gbx_Dados_Pat_Det.TabIndex = 3
        Me.Gbx_Dados_Pat_Det.TabStop = False
        Me.Gbx_Dados_Pat_Det.Text = "Ordens em Curso"
        '
        'Dwg_Pat_Det
        '
        Me.Dwg_Pat_Det.AllowUserToAddRows = False
        Me.Dwg_Pat_Det.AllowUserToDeleteRows = False
        Me.Dwg_Pat_Det.AllowUserToOrderColumns = True
        Me.Dwg_Pat_Det.AllowUserToResizeRows = False
        Me.Dwg_Pat_Det.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Pat_Det.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dwg_Pat_Det.EnableHeadersVisualStyles = False
        Me.Dwg_Pat_Det.Location = New System.Drawing.Point(3, 44)
        Me.Dwg_Pat_Det.MultiSelect = False
        Me.Dwg_Pat_Det.Name = "Dwg_Pat_Det"
        Me.Dwg_Pat_Det.ReadOnly = True
        Me.Dwg_Pat_Det.RowHeadersVisible = False
        Me.Dwg_Pat_Det.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Pat_Det.ShowCellErrors = False
        Me.Dwg_Pat_Det.ShowCellToolTips = False
        Me.Dwg_Pat_Det.ShowEditingIcon = False
        Me.Dwg_Pat_Det.ShowRowErrors = False
        Me.Dwg_Pat_Det.Size = New System.Drawing.Size(915, 155)
        Me.Dwg_Pat_Det.TabIndex = 1
        '
        'Tsp_Barra_Sub_Opcoes
        '
        Me.Tsp_Barra_Sub_Opcoes.BackColor = System.Drawing.SystemColors.Control
        Me.Tsp_Barra_Sub_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Sub_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir, Me.Tsp_Barra_Sub_Opcoes_Tss_Separator1, Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir})
        Me.Tsp_Barra_Sub_Opcoes.Location = New System.Drawing.Point(3, 19)
        Me.Tsp_Barra_Sub_Opcoes.Name = "Tsp_Barra_Sub_Opcoes"
        Me.Tsp_Barra_Sub_Opcoes.Size = New System.Drawing.Size(915, 25)
        Me.Tsp_Barra_Sub_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Sub_Opcoes.Text = "Barra de Opções Unidade Transformador"
        '
        'Tsp_Barra_Sub_Opcoes_Tsb_Incluir
        '
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir.Image = My.Resources.Resources.add1
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir.Name = "Tsp_Barra_Sub_Opcoes_Tsb_Incluir"
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir.Size = New System.Drawing.Size(23, 22)
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Incluir.ToolTipText = "Adicionar"
        '
        'Tsp_Barra_Sub_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Sub_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Sub_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Sub_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 25)
        '
        'Tsp_Barra_Sub_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove16x16
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Sub_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(23, 22)
        Me.Tsp_Barra_Sub_Opcoes_Tsb_Excluir.ToolTipText = "Remover"
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Tipo_Patrimonio)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Inicio)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Termino)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Periodo)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Location = New System.Drawing.Point(5, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(921, 103)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        '
        'Txt_Sg_Tipo_Patrimonio
        '
        Me.Txt_Sg_Tipo_Patrimonio.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Patrimonio.Enabled = False
        Me.Txt_Sg_Tipo_Patrimonio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Patrimonio.Location = New System.Drawing.Point(341, 46)
        Me.Txt_Sg_Tipo_Patrimonio.MaxLength = 2
        Me.Txt_Sg_Tipo_Patrimonio.Name = "Txt_Sg_Tipo_Patrimonio"
        Me.Txt_Sg_Tipo_Patrimonio.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Tipo_Patrimonio.TabIndex = 12
        Me.Txt_Sg_Tipo_Patrimonio.TabStop = False
        Me.Txt_Sg_Tipo_Patrimonio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Patrimonio
        '
        Me.Lbl_Tipo_Patrimonio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Patrimonio.AutoSize = True
        Me.Lbl_Tipo_Patrimonio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Patrimonio.Location = New System.Drawing.Point(3, 50)
        Me.Lbl_Tipo_Patrimonio.Name = "Lbl_Tipo_Patrimonio"
        Me.Lbl_Tipo_Patrimonio.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Patrimonio.TabIndex = 4
        Me.Lbl_Tipo_Patrimonio.Text = "Tipo:"
        Me.Lbl_Tipo_Patrimonio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Patrimonio
        '
        Me.Txt_Ds_Tipo_Patrimonio.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Patrimonio.Enabled = False
        Me.Txt_Ds_Tipo_Patrimonio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Patrimonio.Location = New System.Drawing.Point(380, 46)
        Me.Txt_Ds_Tipo_Patrimonio.MaxLength = 255
        Me.Txt_Ds_Tipo_Patrimonio.Name = "Txt_Ds_Tipo_Patrimonio"
        Me.Txt_Ds_Tipo_Patrimonio.Size = New System.Drawing.Size(534, 23)
        Me.Txt_Ds_Tipo_Patrimonio.TabIndex = 13
        Me.Txt_Ds_Tipo_Patrimonio.TabStop = False
        '
        'Txt_Id_Tipo_Patrimonio
        '
        Me.Txt_Id_Tipo_Patrimonio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Patrimonio.Location = New System.Drawing.Point(63, 46)
        Me.Txt_Id_Tipo_Patrimonio.MaxLength = 20
        Me.Txt_Id_Tipo_Patrimonio.Name = "Txt_Id_Tipo_Patrimonio"
        Me.Txt_Id_Tipo_Patrimonio.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Patrimonio.TabIndex = 5
        Me.Txt_Id_Tipo_Patrimonio.Text = "0"
        Me.Txt_Id_Tipo_Patrimonio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frm_Cadastro_Pat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 561)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Gbx_Dados_Pat_Det)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Gbx_Pat_Det)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(949, 600)
        Me.Name = "Frm_Cadastro_Pat"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Patrimônio"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Gbx_Pat_Det.ResumeLayout(False)
        Me.Gbx_Pat_Det.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados_Pat_Det.ResumeLayout(False)
        Me.Gbx_Dados_Pat_Det.PerformLayout()
        CType(Me.Dwg_Pat_Det, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tsp_Barra_Sub_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Sub_Opcoes.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Gbx_Pat_Det As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Limpa_Ordem_Bd_Vida As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Ordem_Bd_Vida As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cod_Ordem_Bd_Vida As System.Windows.Forms.Label
    Friend WithEvents Lbl_Sub_Ordem_Bd_Vida As System.Windows.Forms.Label
    Friend WithEvents Lbl_Id_Orcamento_String_Bd_Vida As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ds_Ordem_Bd_Vida As System.Windows.Forms.Label
    Friend WithEvents Lbl_Motivo_Bd_Vida As System.Windows.Forms.Label
    Friend WithEvents Lbl_Beneficiado_Bd_Vida As System.Windows.Forms.Label
    Friend WithEvents Txt_Descricao_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Motivo_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Acoc_Dt_Emissao_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Beneficiado_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Orcamento_String_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Modelo_Ordem_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ordem_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sub_Ordem_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Cod_Ordem_Bd_Vida As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Acoc_Dt_Emissao_Bd_Vida As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Termino As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Inicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Termino As System.Windows.Forms.Label
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Periodo As System.Windows.Forms.Label
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Gbx_Dados_Pat_Det As System.Windows.Forms.GroupBox
    Friend WithEvents Tsp_Barra_Sub_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Sub_Opcoes_Tsb_Incluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Sub_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Dwg_Pat_Det As System.Windows.Forms.DataGridView
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Id_Pat As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Sub_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Patrimonio As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Patrimonio As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Patrimonio As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Patrimonio As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Patrimonio As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Patrimonio As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Patrimonio As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Patrimonio As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Patrimonio As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Patrimonio As System.Windows.Forms.TextBox
End Class
