<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Cadastro_Tipo_Ligacao_Interna_Transformador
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
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Lbl_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario = New System.Windows.Forms.Button()
        Me.Lbl_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario = New System.Windows.Forms.Button()
        Me.Lbl_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario = New System.Windows.Forms.Button()
        Me.Cbx_Qt_Fases = New System.Windows.Forms.ComboBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Cbx_Qt_Enrolamentos = New System.Windows.Forms.ComboBox()
        Me.Lbl_Qt_Enrolamentos = New System.Windows.Forms.Label()
        Me.Pbx_Esquema = New System.Windows.Forms.PictureBox()
        Me.Lbl_Esquema = New System.Windows.Forms.Label()
        Me.Txt_Ajuda = New System.Windows.Forms.TextBox()
        Me.Lbl_Ajuda = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Ofd_Imagens = New System.Windows.Forms.OpenFileDialog()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        CType(Me.Pbx_Esquema, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(962, 54)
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
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 348)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(962, 22)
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
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario)
        Me.Gbx_Dados.Controls.Add(Me.Cbx_Qt_Fases)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Gbx_Dados.Controls.Add(Me.Cbx_Qt_Enrolamentos)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Qt_Enrolamentos)
        Me.Gbx_Dados.Controls.Add(Me.Pbx_Esquema)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Esquema)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ajuda)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Ajuda)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Observacao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Observacao)
        Me.Gbx_Dados.Location = New System.Drawing.Point(6, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(950, 280)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados de Tipos de Ligações Internas dos Transformadores"
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(878, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 6
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Descricao.Enabled = False
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(222, 137)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(713, 23)
        Me.Txt_Descricao.TabIndex = 39
        Me.Txt_Descricao.TabStop = False
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sigla.Enabled = False
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(82, 137)
        Me.Txt_Sigla.MaxLength = 12
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(134, 23)
        Me.Txt_Sigla.TabIndex = 38
        Me.Txt_Sigla.TabStop = False
        Me.Txt_Sigla.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Sigla_Descricao
        '
        Me.Lbl_Sigla_Descricao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Sigla_Descricao.AutoSize = True
        Me.Lbl_Sigla_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla_Descricao.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Sigla_Descricao.Name = "Lbl_Sigla_Descricao"
        Me.Lbl_Sigla_Descricao.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sigla_Descricao.TabIndex = 37
        Me.Lbl_Sigla_Descricao.Text = "Sigla/Descr.:"
        Me.Lbl_Sigla_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id
        '
        Me.Txt_Id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id.Location = New System.Drawing.Point(82, 21)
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
        'Lbl_Tipo_Ligacao_Interna_Primario
        '
        Me.Lbl_Tipo_Ligacao_Interna_Primario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Interna_Primario.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Interna_Primario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(6, 53)
        Me.Lbl_Tipo_Ligacao_Interna_Primario.Name = "Lbl_Tipo_Ligacao_Interna_Primario"
        Me.Lbl_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Tipo_Ligacao_Interna_Primario.TabIndex = 7
        Me.Lbl_Tipo_Ligacao_Interna_Primario.Text = "Primário:"
        Me.Lbl_Tipo_Ligacao_Interna_Primario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Ligacao_Interna_Primario
        '
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(82, 50)
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.Name = "Txt_Id_Tipo_Ligacao_Interna_Primario"
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.TabIndex = 8
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Interna_Primario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Ligacao_Interna_Primario
        '
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.Enabled = False
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(358, 50)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.MaxLength = 12
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.Name = "Txt_Sg_Tipo_Ligacao_Interna_Primario"
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(134, 23)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.TabIndex = 15
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Interna_Primario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Ligacao_Interna_Primario
        '
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.Enabled = False
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(498, 50)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.Name = "Txt_Ds_Tipo_Ligacao_Interna_Primario"
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(437, 23)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.TabIndex = 16
        Me.Txt_Ds_Tipo_Ligacao_Interna_Primario.TabStop = False
        '
        'Btn_Localiza_Tipo_Ligacao_Interna_Primario
        '
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(216, 50)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.Name = "Btn_Localiza_Tipo_Ligacao_Interna_Primario"
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.TabIndex = 9
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Primario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(239, 50)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.Name = "Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.TabIndex = 10
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(262, 50)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.Name = "Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.TabIndex = 11
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(285, 50)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.Name = "Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.TabIndex = 12
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(308, 50)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.Name = "Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.TabIndex = 13
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Interna_Primario
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.Location = New System.Drawing.Point(331, 50)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.Name = "Btn_Cadastro_Tipo_Ligacao_Interna_Primario"
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.TabIndex = 14
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Primario.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Ligacao_Interna_Secundario
        '
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(6, 83)
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.Name = "Lbl_Tipo_Ligacao_Interna_Secundario"
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(69, 15)
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.TabIndex = 17
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.Text = "Secundário:"
        Me.Lbl_Tipo_Ligacao_Interna_Secundario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Ligacao_Interna_Secundario
        '
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(82, 79)
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.Name = "Txt_Id_Tipo_Ligacao_Interna_Secundario"
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.TabIndex = 18
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Interna_Secundario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Ligacao_Interna_Secundario
        '
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.Enabled = False
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(358, 79)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.MaxLength = 12
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.Name = "Txt_Sg_Tipo_Ligacao_Interna_Secundario"
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(134, 23)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.TabIndex = 25
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Interna_Secundario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Ligacao_Interna_Secundario
        '
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.Enabled = False
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(498, 79)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.Name = "Txt_Ds_Tipo_Ligacao_Interna_Secundario"
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(437, 23)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.TabIndex = 26
        Me.Txt_Ds_Tipo_Ligacao_Interna_Secundario.TabStop = False
        '
        'Btn_Localiza_Tipo_Ligacao_Interna_Secundario
        '
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(216, 79)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.Name = "Btn_Localiza_Tipo_Ligacao_Interna_Secundario"
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.TabIndex = 19
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Secundario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(239, 79)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.Name = "Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.TabIndex = 20
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(262, 79)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.Name = "Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.TabIndex = 21
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(285, 79)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.Name = "Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.TabIndex = 22
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(308, 79)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.Name = "Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.TabIndex = 23
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Interna_Secundario
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.Location = New System.Drawing.Point(331, 79)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.Name = "Btn_Cadastro_Tipo_Ligacao_Interna_Secundario"
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.TabIndex = 24
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Secundario.UseVisualStyleBackColor = True
        '
        'Lbl_Tipo_Ligacao_Interna_Terciario
        '
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.AutoSize = True
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(6, 112)
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.Name = "Lbl_Tipo_Ligacao_Interna_Terciario"
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.TabIndex = 27
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.Text = "Terciário:"
        Me.Lbl_Tipo_Ligacao_Interna_Terciario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Ligacao_Interna_Terciario
        '
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(82, 108)
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.MaxLength = 20
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.Name = "Txt_Id_Tipo_Ligacao_Interna_Terciario"
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.TabIndex = 28
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.Text = "0"
        Me.Txt_Id_Tipo_Ligacao_Interna_Terciario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Ligacao_Interna_Terciario
        '
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.Enabled = False
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(358, 108)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.MaxLength = 12
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.Name = "Txt_Sg_Tipo_Ligacao_Interna_Terciario"
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(134, 23)
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.TabIndex = 35
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.TabStop = False
        Me.Txt_Sg_Tipo_Ligacao_Interna_Terciario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ds_Tipo_Ligacao_Interna_Terciario
        '
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.Enabled = False
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(498, 108)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.MaxLength = 255
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.Name = "Txt_Ds_Tipo_Ligacao_Interna_Terciario"
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(437, 23)
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.TabIndex = 36
        Me.Txt_Ds_Tipo_Ligacao_Interna_Terciario.TabStop = False
        '
        'Btn_Localiza_Tipo_Ligacao_Interna_Terciario
        '
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(216, 108)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.Name = "Btn_Localiza_Tipo_Ligacao_Interna_Terciario"
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.TabIndex = 29
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario, "Localiza")
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Terciario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario
        '
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(239, 108)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.Name = "Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario"
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.TabIndex = 30
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario
        '
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(262, 108)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.Name = "Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario"
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.TabIndex = 31
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario
        '
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(285, 108)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.Name = "Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario"
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.TabIndex = 32
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario
        '
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(308, 108)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.Name = "Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario"
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.TabIndex = 33
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ligacao_Interna_Terciario
        '
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.Location = New System.Drawing.Point(331, 108)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.Name = "Btn_Cadastro_Tipo_Ligacao_Interna_Terciario"
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.TabIndex = 34
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Terciario.UseVisualStyleBackColor = True
        '
        'Cbx_Qt_Fases
        '
        Me.Cbx_Qt_Fases.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Qt_Fases.FormattingEnabled = True
        Me.Cbx_Qt_Fases.Items.AddRange(New Object() {"1", "2", "3"})
        Me.Cbx_Qt_Fases.Location = New System.Drawing.Point(498, 20)
        Me.Cbx_Qt_Fases.Name = "Cbx_Qt_Fases"
        Me.Cbx_Qt_Fases.Size = New System.Drawing.Size(47, 23)
        Me.Cbx_Qt_Fases.TabIndex = 5
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(431, 24)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 4
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cbx_Qt_Enrolamentos
        '
        Me.Cbx_Qt_Enrolamentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Qt_Enrolamentos.FormattingEnabled = True
        Me.Cbx_Qt_Enrolamentos.Items.AddRange(New Object() {"2", "3"})
        Me.Cbx_Qt_Enrolamentos.Location = New System.Drawing.Point(358, 21)
        Me.Cbx_Qt_Enrolamentos.Name = "Cbx_Qt_Enrolamentos"
        Me.Cbx_Qt_Enrolamentos.Size = New System.Drawing.Size(47, 23)
        Me.Cbx_Qt_Enrolamentos.TabIndex = 3
        '
        'Lbl_Qt_Enrolamentos
        '
        Me.Lbl_Qt_Enrolamentos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Enrolamentos.AutoSize = True
        Me.Lbl_Qt_Enrolamentos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Enrolamentos.Location = New System.Drawing.Point(246, 24)
        Me.Lbl_Qt_Enrolamentos.Name = "Lbl_Qt_Enrolamentos"
        Me.Lbl_Qt_Enrolamentos.Size = New System.Drawing.Size(106, 15)
        Me.Lbl_Qt_Enrolamentos.TabIndex = 2
        Me.Lbl_Qt_Enrolamentos.Text = "Qtd.Enrolamentos:"
        Me.Lbl_Qt_Enrolamentos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pbx_Esquema
        '
        Me.Pbx_Esquema.BackColor = System.Drawing.SystemColors.Info
        Me.Pbx_Esquema.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pbx_Esquema.Location = New System.Drawing.Point(354, 181)
        Me.Pbx_Esquema.Name = "Pbx_Esquema"
        Me.Pbx_Esquema.Size = New System.Drawing.Size(237, 87)
        Me.Pbx_Esquema.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pbx_Esquema.TabIndex = 43
        Me.Pbx_Esquema.TabStop = False
        '
        'Lbl_Esquema
        '
        Me.Lbl_Esquema.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Esquema.AutoSize = True
        Me.Lbl_Esquema.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Esquema.Location = New System.Drawing.Point(351, 163)
        Me.Lbl_Esquema.Name = "Lbl_Esquema"
        Me.Lbl_Esquema.Size = New System.Drawing.Size(122, 15)
        Me.Lbl_Esquema.TabIndex = 42
        Me.Lbl_Esquema.Text = "Modelo Esquemático:"
        Me.Lbl_Esquema.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ajuda
        '
        Me.Txt_Ajuda.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ajuda.Location = New System.Drawing.Point(9, 181)
        Me.Txt_Ajuda.MaxLength = 255
        Me.Txt_Ajuda.Multiline = True
        Me.Txt_Ajuda.Name = "Txt_Ajuda"
        Me.Txt_Ajuda.Size = New System.Drawing.Size(334, 87)
        Me.Txt_Ajuda.TabIndex = 41
        '
        'Lbl_Ajuda
        '
        Me.Lbl_Ajuda.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ajuda.AutoSize = True
        Me.Lbl_Ajuda.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ajuda.Location = New System.Drawing.Point(6, 163)
        Me.Lbl_Ajuda.Name = "Lbl_Ajuda"
        Me.Lbl_Ajuda.Size = New System.Drawing.Size(66, 15)
        Me.Lbl_Ajuda.TabIndex = 40
        Me.Lbl_Ajuda.Text = "Explicação:"
        Me.Lbl_Ajuda.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Observacao
        '
        Me.Txt_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Observacao.Location = New System.Drawing.Point(601, 181)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.Size = New System.Drawing.Size(334, 87)
        Me.Txt_Observacao.TabIndex = 45
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(598, 163)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Observacao.TabIndex = 44
        Me.Lbl_Observacao.Text = "Observação:"
        Me.Lbl_Observacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ofd_Imagens
        '
        Me.Ofd_Imagens.FileName = "OpenFileDialog_Imagens"
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Frm_Cadastro_Tipo_Ligacao_Interna_Transformador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 370)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Tipo_Ligacao_Interna_Transformador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Tipo de Ligação Interna do Transformador"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        CType(Me.Pbx_Esquema, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Interna_Primario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Interna_Secundario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Interna_Terciario As System.Windows.Forms.Button
    Friend WithEvents Cbx_Qt_Fases As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Cbx_Qt_Enrolamentos As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Qt_Enrolamentos As System.Windows.Forms.Label
    Friend WithEvents Pbx_Esquema As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_Esquema As System.Windows.Forms.Label
    Friend WithEvents Txt_Ajuda As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ajuda As System.Windows.Forms.Label
    Friend WithEvents Txt_Observacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Observacao As System.Windows.Forms.Label
    Friend WithEvents Ofd_Imagens As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
End Class
