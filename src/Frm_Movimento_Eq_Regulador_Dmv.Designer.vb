Partial Class Frm_Movimento_Eq_Regulador_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tipo_Corrrente_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrrente_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Corrrente_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Corrrente_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Eq_Regulador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Regulador_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Regulador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Regulador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_New = New System.Windows.Forms.Label()
        Me.Gbx_Eq_Eq_Regulador_New = New System.Windows.Forms.GroupBox()
        Me.Txt_Ds_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Potencia_Aparente_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Potencia_Aparente_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Potencia_Aparente_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Potencia_Aparente_New = New System.Windows.Forms.TextBox()
        Me.Dwg_Saida_Det_Almox = New System.Windows.Forms.DataGridView()
        Me.Gbx_Saida_Almox = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Sub_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Requisicao_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Requisicao_Almox = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Gbx_Un_Regulador = New System.Windows.Forms.GroupBox()
        Me.Txt_Ds_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Un_Regulador = New System.Windows.Forms.Label()
        Me.Txt_In_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_In_Un_Regulador = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Regulador = New System.Windows.Forms.Label()
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox()
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Gbx_Eq_Regulador_Retirar = New System.Windows.Forms.GroupBox()
        Me.Txt_Nr_Serie_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Serie_Old = New System.Windows.Forms.Label()
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button()
        Me.Lbl_Laudo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirada = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirada = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Eq_Regulador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Regulador_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Regulador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Regulador_Old = New System.Windows.Forms.Label()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Gbx_Eq_Regulador_Instalar = New System.Windows.Forms.GroupBox()
        Me.Txt_Nr_Serie_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Serie_New = New System.Windows.Forms.Label()
        Me.Lbl_Saida = New System.Windows.Forms.Label()
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Btn_Cadastro_Eq_Regulador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Eq_Regulador = New System.Windows.Forms.Button()
        Me.Txt_Ds_Eq_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Regulador_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Regulador_New = New System.Windows.Forms.Label()
        Me.Gbx_Tipo_Motivo_Movimento = New System.Windows.Forms.GroupBox()
        Me.Chk_Desativa = New System.Windows.Forms.CheckBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Motivo_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Almoxarifado = New System.Windows.Forms.TabPage()
        Me.Gbx_Laudo_Almox = New System.Windows.Forms.GroupBox()
        Me.Dwg_Laudo_Det_Almox = New System.Windows.Forms.DataGridView()
        Me.Txt_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Gbx_Eq_Regulador_Old = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Tipo_Corrrente_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrrente_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Corrrente_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Corrrente_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Eq_Regulador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Regulador_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Regulador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Regulador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Gbx_Laudo = New System.Windows.Forms.GroupBox()
        Me.Txt_Parecer = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.Gbx_Eq_Eq_Regulador_New.SuspendLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Saida_Almox.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Gbx_Un_Regulador.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Gbx_Eq_Regulador_Retirar.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Eq_Regulador_Instalar.SuspendLayout()
        Me.Gbx_Tipo_Motivo_Movimento.SuspendLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Gbx_Laudo_Almox.SuspendLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Eq_Regulador_Old.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Laudo.SuspendLayout()
        Me.Gbx_Laudo.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.SuspendLayout()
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
        'Txt_Vl_Tipo_Corrrente_New
        '
        Me.Txt_Vl_Tipo_Corrrente_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrrente_New.Enabled = False
        Me.Txt_Vl_Tipo_Corrrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrrente_New.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Vl_Tipo_Corrrente_New.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrrente_New.Name = "Txt_Vl_Tipo_Corrrente_New"
        Me.Txt_Vl_Tipo_Corrrente_New.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrrente_New.TabIndex = 10
        Me.Txt_Vl_Tipo_Corrrente_New.TabStop = False
        Me.Txt_Vl_Tipo_Corrrente_New.Text = "0,00"
        Me.Txt_Vl_Tipo_Corrrente_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Corrrente_New, "Valor do tipo de corrente norminal (A)")
        '
        'Lbl_Tipo_Corrrente_New
        '
        Me.Lbl_Tipo_Corrrente_New.AutoSize = True
        Me.Lbl_Tipo_Corrrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrrente_New.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Tipo_Corrrente_New.Name = "Lbl_Tipo_Corrrente_New"
        Me.Lbl_Tipo_Corrrente_New.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Tipo_Corrrente_New.TabIndex = 8
        Me.Lbl_Tipo_Corrrente_New.Text = "C.N.A:"
        Me.Lbl_Tipo_Corrrente_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Corrrente_New, "Tipo de corrente norminal (A)")
        '
        'Txt_Ds_Tipo_Corrrente_New
        '
        Me.Txt_Ds_Tipo_Corrrente_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Corrrente_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrrente_New.Enabled = False
        Me.Txt_Ds_Tipo_Corrrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrrente_New.Location = New System.Drawing.Point(283, 60)
        Me.Txt_Ds_Tipo_Corrrente_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrrente_New.Name = "Txt_Ds_Tipo_Corrrente_New"
        Me.Txt_Ds_Tipo_Corrrente_New.Size = New System.Drawing.Size(621, 23)
        Me.Txt_Ds_Tipo_Corrrente_New.TabIndex = 11
        Me.Txt_Ds_Tipo_Corrrente_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Corrrente_New, "Descrição do tipo de corrente norminal (A)")
        '
        'Txt_Id_Tipo_Corrrente_New
        '
        Me.Txt_Id_Tipo_Corrrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrrente_New.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Tipo_Corrrente_New.MaxLength = 20
        Me.Txt_Id_Tipo_Corrrente_New.Name = "Txt_Id_Tipo_Corrrente_New"
        Me.Txt_Id_Tipo_Corrrente_New.ReadOnly = True
        Me.Txt_Id_Tipo_Corrrente_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrrente_New.TabIndex = 9
        Me.Txt_Id_Tipo_Corrrente_New.TabStop = False
        Me.Txt_Id_Tipo_Corrrente_New.Text = "0"
        Me.Txt_Id_Tipo_Corrrente_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Corrrente_New, "Código do tipo de corrente norminal (A)")
        '
        'Txt_Sg_Tipo_Eq_Regulador_New
        '
        Me.Txt_Sg_Tipo_Eq_Regulador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Regulador_New.Enabled = False
        Me.Txt_Sg_Tipo_Eq_Regulador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Regulador_New.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Tipo_Eq_Regulador_New.MaxLength = 2
        Me.Txt_Sg_Tipo_Eq_Regulador_New.Name = "Txt_Sg_Tipo_Eq_Regulador_New"
        Me.Txt_Sg_Tipo_Eq_Regulador_New.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Eq_Regulador_New.TabIndex = 6
        Me.Txt_Sg_Tipo_Eq_Regulador_New.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Regulador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Eq_Regulador_New, "Sigla do tipo de equipamento regulador")
        '
        'Lbl_Tipo_Eq_Regulador_New
        '
        Me.Lbl_Tipo_Eq_Regulador_New.AutoSize = True
        Me.Lbl_Tipo_Eq_Regulador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Regulador_New.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Tipo_Eq_Regulador_New.Name = "Lbl_Tipo_Eq_Regulador_New"
        Me.Lbl_Tipo_Eq_Regulador_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Eq_Regulador_New.TabIndex = 4
        Me.Lbl_Tipo_Eq_Regulador_New.Text = "Tipo:"
        Me.Lbl_Tipo_Eq_Regulador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Eq_Regulador_New, "Tipo de equipamento regulador")
        '
        'Txt_Ds_Tipo_Eq_Regulador_New
        '
        Me.Txt_Ds_Tipo_Eq_Regulador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Regulador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Regulador_New.Enabled = False
        Me.Txt_Ds_Tipo_Eq_Regulador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Regulador_New.Location = New System.Drawing.Point(225, 38)
        Me.Txt_Ds_Tipo_Eq_Regulador_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Regulador_New.Name = "Txt_Ds_Tipo_Eq_Regulador_New"
        Me.Txt_Ds_Tipo_Eq_Regulador_New.Size = New System.Drawing.Size(679, 23)
        Me.Txt_Ds_Tipo_Eq_Regulador_New.TabIndex = 7
        Me.Txt_Ds_Tipo_Eq_Regulador_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Eq_Regulador_New, "Descrição do tipo de equipamento regulador")
        '
        'Txt_Id_Tipo_Eq_Regulador_New
        '
        Me.Txt_Id_Tipo_Eq_Regulador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Regulador_New.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Tipo_Eq_Regulador_New.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Regulador_New.Name = "Txt_Id_Tipo_Eq_Regulador_New"
        Me.Txt_Id_Tipo_Eq_Regulador_New.ReadOnly = True
        Me.Txt_Id_Tipo_Eq_Regulador_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Regulador_New.TabIndex = 5
        Me.Txt_Id_Tipo_Eq_Regulador_New.TabStop = False
        Me.Txt_Id_Tipo_Eq_Regulador_New.Text = "0"
        Me.Txt_Id_Tipo_Eq_Regulador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Eq_Regulador_New, "Código do tipo de equipamento regulador")
        '
        'Lbl_Material_Almox_New
        '
        Me.Lbl_Material_Almox_New.AutoSize = True
        Me.Lbl_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_New.Location = New System.Drawing.Point(6, 86)
        Me.Lbl_Material_Almox_New.Name = "Lbl_Material_Almox_New"
        Me.Lbl_Material_Almox_New.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Material_Almox_New.TabIndex = 12
        Me.Lbl_Material_Almox_New.Text = "Mat.:"
        Me.Lbl_Material_Almox_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Material_Almox_New, "Material no almoxarifado")
        '
        'Gbx_Eq_Eq_Regulador_New
        '
        Me.Gbx_Eq_Eq_Regulador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Vl_Tipo_Corrrente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Lbl_Tipo_Corrrente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Ds_Tipo_Corrrente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Id_Tipo_Corrrente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Sg_Tipo_Eq_Regulador_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Lbl_Tipo_Eq_Regulador_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Ds_Tipo_Eq_Regulador_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Id_Tipo_Eq_Regulador_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Lbl_Material_Almox_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Ds_Material_Almox_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Id_Material_Almox_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Vl_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Lbl_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Ds_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Controls.Add(Me.Txt_Id_Tipo_Potencia_Aparente_New)
        Me.Gbx_Eq_Eq_Regulador_New.Location = New System.Drawing.Point(6, 281)
        Me.Gbx_Eq_Eq_Regulador_New.Name = "Gbx_Eq_Eq_Regulador_New"
        Me.Gbx_Eq_Eq_Regulador_New.Size = New System.Drawing.Size(911, 110)
        Me.Gbx_Eq_Eq_Regulador_New.TabIndex = 2
        Me.Gbx_Eq_Eq_Regulador_New.TabStop = False
        Me.Gbx_Eq_Eq_Regulador_New.Text = "Equipamento Regulador - Instalar"
        '
        'Txt_Ds_Material_Almox_New
        '
        Me.Txt_Ds_Material_Almox_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_New.Enabled = False
        Me.Txt_Ds_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_New.Location = New System.Drawing.Point(183, 82)
        Me.Txt_Ds_Material_Almox_New.MaxLength = 255
        Me.Txt_Ds_Material_Almox_New.Name = "Txt_Ds_Material_Almox_New"
        Me.Txt_Ds_Material_Almox_New.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Ds_Material_Almox_New.TabIndex = 14
        Me.Txt_Ds_Material_Almox_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Material_Almox_New, "Descrição do material no almoxarifado")
        '
        'Txt_Id_Material_Almox_New
        '
        Me.Txt_Id_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_New.Location = New System.Drawing.Point(54, 82)
        Me.Txt_Id_Material_Almox_New.MaxLength = 20
        Me.Txt_Id_Material_Almox_New.Name = "Txt_Id_Material_Almox_New"
        Me.Txt_Id_Material_Almox_New.ReadOnly = True
        Me.Txt_Id_Material_Almox_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_New.TabIndex = 13
        Me.Txt_Id_Material_Almox_New.TabStop = False
        Me.Txt_Id_Material_Almox_New.Text = "0"
        Me.Txt_Id_Material_Almox_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Material_Almox_New, "Código do material no almoxarifado")
        '
        'Txt_Vl_Tipo_Potencia_Aparente_New
        '
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.Enabled = False
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.Location = New System.Drawing.Point(183, 16)
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.MaxLength = 18
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.Name = "Txt_Vl_Tipo_Potencia_Aparente_New"
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.TabIndex = 2
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.TabStop = False
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.Text = "0,00"
        Me.Txt_Vl_Tipo_Potencia_Aparente_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Potencia_Aparente_New, "Valor do tipo de potência nominal")
        '
        'Lbl_Tipo_Potencia_Aparente_New
        '
        Me.Lbl_Tipo_Potencia_Aparente_New.AutoSize = True
        Me.Lbl_Tipo_Potencia_Aparente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Potencia_Aparente_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Potencia_Aparente_New.Name = "Lbl_Tipo_Potencia_Aparente_New"
        Me.Lbl_Tipo_Potencia_Aparente_New.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Tipo_Potencia_Aparente_New.TabIndex = 0
        Me.Lbl_Tipo_Potencia_Aparente_New.Text = "Pot.:"
        Me.Lbl_Tipo_Potencia_Aparente_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Potencia_Aparente_New, "Tipo de potência nominal")
        '
        'Txt_Ds_Tipo_Potencia_Aparente_New
        '
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.Enabled = False
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.Location = New System.Drawing.Point(283, 16)
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.Name = "Txt_Ds_Tipo_Potencia_Aparente_New"
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.Size = New System.Drawing.Size(621, 23)
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.TabIndex = 3
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Potencia_Aparente_New, "Descrição do tipo de potência nominal")
        '
        'Txt_Id_Tipo_Potencia_Aparente_New
        '
        Me.Txt_Id_Tipo_Potencia_Aparente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Potencia_Aparente_New.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Id_Tipo_Potencia_Aparente_New.MaxLength = 20
        Me.Txt_Id_Tipo_Potencia_Aparente_New.Name = "Txt_Id_Tipo_Potencia_Aparente_New"
        Me.Txt_Id_Tipo_Potencia_Aparente_New.ReadOnly = True
        Me.Txt_Id_Tipo_Potencia_Aparente_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Potencia_Aparente_New.TabIndex = 1
        Me.Txt_Id_Tipo_Potencia_Aparente_New.TabStop = False
        Me.Txt_Id_Tipo_Potencia_Aparente_New.Text = "0"
        Me.Txt_Id_Tipo_Potencia_Aparente_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Potencia_Aparente_New, "Código do tipo de potência nominal")
        '
        'Dwg_Saida_Det_Almox
        '
        Me.Dwg_Saida_Det_Almox.AllowUserToAddRows = False
        Me.Dwg_Saida_Det_Almox.AllowUserToDeleteRows = False
        Me.Dwg_Saida_Det_Almox.AllowUserToOrderColumns = True
        Me.Dwg_Saida_Det_Almox.AllowUserToResizeRows = False
        Me.Dwg_Saida_Det_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Saida_Det_Almox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Saida_Det_Almox.EnableHeadersVisualStyles = False
        Me.Dwg_Saida_Det_Almox.Location = New System.Drawing.Point(9, 45)
        Me.Dwg_Saida_Det_Almox.MultiSelect = False
        Me.Dwg_Saida_Det_Almox.Name = "Dwg_Saida_Det_Almox"
        Me.Dwg_Saida_Det_Almox.ReadOnly = True
        Me.Dwg_Saida_Det_Almox.RowHeadersVisible = False
        Me.Dwg_Saida_Det_Almox.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Saida_Det_Almox.ShowCellErrors = False
        Me.Dwg_Saida_Det_Almox.ShowCellToolTips = False
        Me.Dwg_Saida_Det_Almox.ShowEditingIcon = False
        Me.Dwg_Saida_Det_Almox.ShowRowErrors = False
        Me.Dwg_Saida_Det_Almox.Size = New System.Drawing.Size(896, 114)
        Me.Dwg_Saida_Det_Almox.TabIndex = 11
        '
        'Gbx_Saida_Almox
        '
        Me.Gbx_Saida_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Saida_Almox.Controls.Add(Me.Dwg_Saida_Det_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Id_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Tipo_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Sub_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Sub_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Tipo_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Ordem_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Data_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Data_Saida_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Txt_Data_Requisicao_Almox)
        Me.Gbx_Saida_Almox.Controls.Add(Me.Lbl_Data_Requisicao_Almox)
        Me.Gbx_Saida_Almox.ForeColor = System.Drawing.Color.Blue
        Me.Gbx_Saida_Almox.Location = New System.Drawing.Point(6, 391)
        Me.Gbx_Saida_Almox.Name = "Gbx_Saida_Almox"
        Me.Gbx_Saida_Almox.Size = New System.Drawing.Size(911, 165)
        Me.Gbx_Saida_Almox.TabIndex = 3
        Me.Gbx_Saida_Almox.TabStop = False
        Me.Gbx_Saida_Almox.Text = "Requisição"
        '
        'Txt_Id_Ordem_Saida_Almox
        '
        Me.Txt_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(878, 16)
        Me.Txt_Id_Ordem_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Saida_Almox.Name = "Txt_Id_Ordem_Saida_Almox"
        Me.Txt_Id_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Saida_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Saida_Almox.TabIndex = 10
        Me.Txt_Id_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Id_Ordem_Saida_Almox.Text = "0"
        Me.Txt_Id_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Saida_Almox.Visible = False
        '
        'Lbl_Tipo_Ordem_Saida_Almox
        '
        Me.Lbl_Tipo_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(677, 20)
        Me.Lbl_Tipo_Ordem_Saida_Almox.Name = "Lbl_Tipo_Ordem_Saida_Almox"
        Me.Lbl_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Saida_Almox.TabIndex = 8
        Me.Lbl_Tipo_Ordem_Saida_Almox.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Saida_Almox
        '
        Me.Lbl_Sub_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(457, 20)
        Me.Lbl_Sub_Ordem_Saida_Almox.Name = "Lbl_Sub_Ordem_Saida_Almox"
        Me.Lbl_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Saida_Almox.TabIndex = 6
        Me.Lbl_Sub_Ordem_Saida_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Saida_Almox
        '
        Me.Lbl_Ordem_Saida_Almox.AutoSize = True
        Me.Lbl_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Saida_Almox.Location = New System.Drawing.Point(262, 20)
        Me.Lbl_Ordem_Saida_Almox.Name = "Lbl_Ordem_Saida_Almox"
        Me.Lbl_Ordem_Saida_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Saida_Almox.TabIndex = 4
        Me.Lbl_Ordem_Saida_Almox.Text = "Ordem:"
        Me.Lbl_Ordem_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Saida_Almox
        '
        Me.Txt_Sub_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Saida_Almox.Location = New System.Drawing.Point(535, 16)
        Me.Txt_Sub_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Sub_Ordem_Saida_Almox.Name = "Txt_Sub_Ordem_Saida_Almox"
        Me.Txt_Sub_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Sub_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Saida_Almox.TabIndex = 7
        Me.Txt_Sub_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Tipo_Ordem_Saida_Almox
        '
        Me.Txt_Tipo_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Saida_Almox.Location = New System.Drawing.Point(716, 16)
        Me.Txt_Tipo_Ordem_Saida_Almox.MaxLength = 10
        Me.Txt_Tipo_Ordem_Saida_Almox.Name = "Txt_Tipo_Ordem_Saida_Almox"
        Me.Txt_Tipo_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Tipo_Ordem_Saida_Almox.Size = New System.Drawing.Size(41, 23)
        Me.Txt_Tipo_Ordem_Saida_Almox.TabIndex = 9
        Me.Txt_Tipo_Ordem_Saida_Almox.TabStop = False
        Me.Txt_Tipo_Ordem_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Ordem_Saida_Almox
        '
        Me.Txt_Ordem_Saida_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ordem_Saida_Almox.Location = New System.Drawing.Point(315, 16)
        Me.Txt_Ordem_Saida_Almox.MaxLength = 255
        Me.Txt_Ordem_Saida_Almox.Name = "Txt_Ordem_Saida_Almox"
        Me.Txt_Ordem_Saida_Almox.ReadOnly = True
        Me.Txt_Ordem_Saida_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Saida_Almox.TabIndex = 5
        Me.Txt_Ordem_Saida_Almox.TabStop = False
        '
        'Txt_Data_Saida_Almox
        '
        Me.Txt_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Saida_Almox.Location = New System.Drawing.Point(184, 16)
        Me.Txt_Data_Saida_Almox.MaxLength = 255
        Me.Txt_Data_Saida_Almox.Name = "Txt_Data_Saida_Almox"
        Me.Txt_Data_Saida_Almox.ReadOnly = True
        Me.Txt_Data_Saida_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Saida_Almox.TabIndex = 3
        Me.Txt_Data_Saida_Almox.TabStop = False
        Me.Txt_Data_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Saida_Almox
        '
        Me.Lbl_Data_Saida_Almox.AutoSize = True
        Me.Lbl_Data_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Saida_Almox.Location = New System.Drawing.Point(132, 20)
        Me.Lbl_Data_Saida_Almox.Name = "Lbl_Data_Saida_Almox"
        Me.Lbl_Data_Saida_Almox.Size = New System.Drawing.Size(38, 15)
        Me.Lbl_Data_Saida_Almox.TabIndex = 2
        Me.Lbl_Data_Saida_Almox.Text = "Saída:"
        Me.Lbl_Data_Saida_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Requisicao_Almox
        '
        Me.Txt_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Requisicao_Almox.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Data_Requisicao_Almox.MaxLength = 255
        Me.Txt_Data_Requisicao_Almox.Name = "Txt_Data_Requisicao_Almox"
        Me.Txt_Data_Requisicao_Almox.ReadOnly = True
        Me.Txt_Data_Requisicao_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Requisicao_Almox.TabIndex = 1
        Me.Txt_Data_Requisicao_Almox.TabStop = False
        Me.Txt_Data_Requisicao_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Requisicao_Almox
        '
        Me.Lbl_Data_Requisicao_Almox.AutoSize = True
        Me.Lbl_Data_Requisicao_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Requisicao_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Requisicao_Almox.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Data_Requisicao_Almox.Name = "Lbl_Data_Requisicao_Almox"
        Me.Lbl_Data_Requisicao_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Data_Requisicao_Almox.TabIndex = 0
        Me.Lbl_Data_Requisicao_Almox.Text = "Req.:"
        Me.Lbl_Data_Requisicao_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Un_Regulador)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Eq_Regulador_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Eq_Regulador_Instalar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Motivo_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(924, 559)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Gbx_Un_Regulador
        '
        Me.Gbx_Un_Regulador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Un_Regulador.Controls.Add(Me.Txt_Ds_Un_Regulador)
        Me.Gbx_Un_Regulador.Controls.Add(Me.Lbl_Ds_Un_Regulador)
        Me.Gbx_Un_Regulador.Controls.Add(Me.Txt_In_Un_Regulador)
        Me.Gbx_Un_Regulador.Controls.Add(Me.Lbl_In_Un_Regulador)
        Me.Gbx_Un_Regulador.Controls.Add(Me.Txt_Id_Un_Regulador)
        Me.Gbx_Un_Regulador.Controls.Add(Me.Lbl_Id_Un_Regulador)
        Me.Gbx_Un_Regulador.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Un_Regulador.Name = "Gbx_Un_Regulador"
        Me.Gbx_Un_Regulador.Size = New System.Drawing.Size(909, 69)
        Me.Gbx_Un_Regulador.TabIndex = 0
        Me.Gbx_Un_Regulador.TabStop = False
        Me.Gbx_Un_Regulador.Text = "Instalação Reguladora"
        '
        'Txt_Ds_Un_Regulador
        '
        Me.Txt_Ds_Un_Regulador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Un_Regulador.Location = New System.Drawing.Point(73, 41)
        Me.Txt_Ds_Un_Regulador.MaxLength = 255
        Me.Txt_Ds_Un_Regulador.Name = "Txt_Ds_Un_Regulador"
        Me.Txt_Ds_Un_Regulador.ReadOnly = True
        Me.Txt_Ds_Un_Regulador.Size = New System.Drawing.Size(830, 23)
        Me.Txt_Ds_Un_Regulador.TabIndex = 5
        Me.Txt_Ds_Un_Regulador.TabStop = False
        '
        'Lbl_Ds_Un_Regulador
        '
        Me.Lbl_Ds_Un_Regulador.AutoSize = True
        Me.Lbl_Ds_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Un_Regulador.Location = New System.Drawing.Point(6, 45)
        Me.Lbl_Ds_Un_Regulador.Name = "Lbl_Ds_Un_Regulador"
        Me.Lbl_Ds_Un_Regulador.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Un_Regulador.TabIndex = 4
        Me.Lbl_Ds_Un_Regulador.Text = "Descrição:"
        Me.Lbl_Ds_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_In_Un_Regulador
        '
        Me.Txt_In_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_In_Un_Regulador.Location = New System.Drawing.Point(278, 16)
        Me.Txt_In_Un_Regulador.MaxLength = 10
        Me.Txt_In_Un_Regulador.Name = "Txt_In_Un_Regulador"
        Me.Txt_In_Un_Regulador.ReadOnly = True
        Me.Txt_In_Un_Regulador.Size = New System.Drawing.Size(77, 23)
        Me.Txt_In_Un_Regulador.TabIndex = 3
        Me.Txt_In_Un_Regulador.TabStop = False
        '
        'Lbl_In_Un_Regulador
        '
        Me.Lbl_In_Un_Regulador.AutoSize = True
        Me.Lbl_In_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_In_Un_Regulador.Location = New System.Drawing.Point(209, 20)
        Me.Lbl_In_Un_Regulador.Name = "Lbl_In_Un_Regulador"
        Me.Lbl_In_Un_Regulador.Size = New System.Drawing.Size(63, 15)
        Me.Lbl_In_Un_Regulador.TabIndex = 2
        Me.Lbl_In_Un_Regulador.Text = "Instalação:"
        Me.Lbl_In_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Un_Regulador
        '
        Me.Txt_Id_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Un_Regulador.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Un_Regulador.MaxLength = 20
        Me.Txt_Id_Un_Regulador.Name = "Txt_Id_Un_Regulador"
        Me.Txt_Id_Un_Regulador.ReadOnly = True
        Me.Txt_Id_Un_Regulador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Un_Regulador.TabIndex = 1
        Me.Txt_Id_Un_Regulador.TabStop = False
        Me.Txt_Id_Un_Regulador.Text = "0"
        Me.Txt_Id_Un_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Un_Regulador
        '
        Me.Lbl_Id_Un_Regulador.AutoSize = True
        Me.Lbl_Id_Un_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Un_Regulador.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Un_Regulador.Name = "Lbl_Id_Un_Regulador"
        Me.Lbl_Id_Un_Regulador.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Un_Regulador.TabIndex = 0
        Me.Lbl_Id_Un_Regulador.Text = "Código:"
        Me.Lbl_Id_Un_Regulador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Pat
        '
        Me.Gbx_Pat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Dt_Inicio)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Cadastro_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Btn_Localiza_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Id_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Txt_Ds_Pat)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Termino)
        Me.Gbx_Pat.Controls.Add(Me.Lbl_Dt_Inicio)
        Me.Gbx_Pat.Location = New System.Drawing.Point(6, 119)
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
        'Gbx_Eq_Regulador_Retirar
        '
        Me.Gbx_Eq_Regulador_Retirar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Nr_Serie_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Lbl_Nr_Serie_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Btn_Localiza_Outro_Laudo)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Lbl_Laudo)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Ds_Laudo_Almox)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Id_Laudo_Almox)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Ds_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Lbl_Ds_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Txt_Id_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Retirar.Controls.Add(Me.Lbl_Id_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Retirar.Location = New System.Drawing.Point(6, 163)
        Me.Gbx_Eq_Regulador_Retirar.Name = "Gbx_Eq_Regulador_Retirar"
        Me.Gbx_Eq_Regulador_Retirar.Size = New System.Drawing.Size(909, 143)
        Me.Gbx_Eq_Regulador_Retirar.TabIndex = 3
        Me.Gbx_Eq_Regulador_Retirar.TabStop = False
        Me.Gbx_Eq_Regulador_Retirar.Text = "Equipamento Regulador - Retirar"
        '
        'Txt_Nr_Serie_Old
        '
        Me.Txt_Nr_Serie_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Nr_Serie_Old.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Nr_Serie_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie_Old.Location = New System.Drawing.Point(321, 16)
        Me.Txt_Nr_Serie_Old.MaxLength = 50
        Me.Txt_Nr_Serie_Old.Name = "Txt_Nr_Serie_Old"
        Me.Txt_Nr_Serie_Old.ReadOnly = True
        Me.Txt_Nr_Serie_Old.Size = New System.Drawing.Size(386, 23)
        Me.Txt_Nr_Serie_Old.TabIndex = 3
        Me.Txt_Nr_Serie_Old.TabStop = False
        '
        'Lbl_Nr_Serie_Old
        '
        Me.Lbl_Nr_Serie_Old.AutoSize = True
        Me.Lbl_Nr_Serie_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Serie_Old.Location = New System.Drawing.Point(261, 20)
        Me.Lbl_Nr_Serie_Old.Name = "Lbl_Nr_Serie_Old"
        Me.Lbl_Nr_Serie_Old.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Nr_Serie_Old.TabIndex = 2
        Me.Lbl_Nr_Serie_Old.Text = "Número:"
        Me.Lbl_Nr_Serie_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Btn_Localiza_Outro_Laudo
        '
        Me.Btn_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(209, 116)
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
        Me.Lbl_Laudo.Location = New System.Drawing.Point(6, 120)
        Me.Lbl_Laudo.Name = "Lbl_Laudo"
        Me.Lbl_Laudo.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Laudo.TabIndex = 17
        Me.Lbl_Laudo.Text = "Laudo:"
        Me.Lbl_Laudo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Laudo_Almox
        '
        Me.Txt_Ds_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Laudo_Almox.Location = New System.Drawing.Point(234, 116)
        Me.Txt_Ds_Laudo_Almox.MaxLength = 255
        Me.Txt_Ds_Laudo_Almox.Name = "Txt_Ds_Laudo_Almox"
        Me.Txt_Ds_Laudo_Almox.ReadOnly = True
        Me.Txt_Ds_Laudo_Almox.Size = New System.Drawing.Size(669, 23)
        Me.Txt_Ds_Laudo_Almox.TabIndex = 20
        Me.Txt_Ds_Laudo_Almox.TabStop = False
        '
        'Txt_Id_Laudo_Almox
        '
        Me.Txt_Id_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Laudo_Almox.Location = New System.Drawing.Point(73, 116)
        Me.Txt_Id_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Laudo_Almox.Name = "Txt_Id_Laudo_Almox"
        Me.Txt_Id_Laudo_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Laudo_Almox.TabIndex = 18
        Me.Txt_Id_Laudo_Almox.Text = "0"
        Me.Txt_Id_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(390, 91)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(513, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 16
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Pat_Det_Old
        '
        Me.Lbl_Pat_Det_Old.AutoSize = True
        Me.Lbl_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det_Old.Location = New System.Drawing.Point(6, 95)
        Me.Lbl_Pat_Det_Old.Name = "Lbl_Pat_Det_Old"
        Me.Lbl_Pat_Det_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det_Old.TabIndex = 12
        Me.Lbl_Pat_Det_Old.Text = "Vida:"
        Me.Lbl_Pat_Det_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det_Old
        '
        Me.Txt_Id_Pat_Det_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det_Old.Location = New System.Drawing.Point(73, 91)
        Me.Txt_Id_Pat_Det_Old.MaxLength = 20
        Me.Txt_Id_Pat_Det_Old.Name = "Txt_Id_Pat_Det_Old"
        Me.Txt_Id_Pat_Det_Old.ReadOnly = True
        Me.Txt_Id_Pat_Det_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det_Old.TabIndex = 13
        Me.Txt_Id_Pat_Det_Old.TabStop = False
        Me.Txt_Id_Pat_Det_Old.Text = "0"
        Me.Txt_Id_Pat_Det_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(209, 91)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabIndex = 14
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(248, 91)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabIndex = 15
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Lbl_Regiao_Old
        '
        Me.Lbl_Regiao_Old.AutoSize = True
        Me.Lbl_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao_Old.Location = New System.Drawing.Point(6, 70)
        Me.Lbl_Regiao_Old.Name = "Lbl_Regiao_Old"
        Me.Lbl_Regiao_Old.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao_Old.TabIndex = 8
        Me.Lbl_Regiao_Old.Text = "Região:"
        Me.Lbl_Regiao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Regiao_Old
        '
        Me.Txt_Id_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Regiao_Old.Location = New System.Drawing.Point(73, 66)
        Me.Txt_Id_Regiao_Old.MaxLength = 20
        Me.Txt_Id_Regiao_Old.Name = "Txt_Id_Regiao_Old"
        Me.Txt_Id_Regiao_Old.ReadOnly = True
        Me.Txt_Id_Regiao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Regiao_Old.TabIndex = 9
        Me.Txt_Id_Regiao_Old.TabStop = False
        Me.Txt_Id_Regiao_Old.Text = "0"
        Me.Txt_Id_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Regiao_Old
        '
        Me.Txt_Sg_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Regiao_Old.Location = New System.Drawing.Point(209, 66)
        Me.Txt_Sg_Regiao_Old.MaxLength = 2
        Me.Txt_Sg_Regiao_Old.Name = "Txt_Sg_Regiao_Old"
        Me.Txt_Sg_Regiao_Old.ReadOnly = True
        Me.Txt_Sg_Regiao_Old.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Sg_Regiao_Old.TabIndex = 10
        Me.Txt_Sg_Regiao_Old.TabStop = False
        Me.Txt_Sg_Regiao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Regiao_Old
        '
        Me.Txt_Ds_Regiao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Regiao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Regiao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Regiao_Old.Location = New System.Drawing.Point(248, 66)
        Me.Txt_Ds_Regiao_Old.MaxLength = 255
        Me.Txt_Ds_Regiao_Old.Name = "Txt_Ds_Regiao_Old"
        Me.Txt_Ds_Regiao_Old.ReadOnly = True
        Me.Txt_Ds_Regiao_Old.Size = New System.Drawing.Size(655, 23)
        Me.Txt_Ds_Regiao_Old.TabIndex = 11
        Me.Txt_Ds_Regiao_Old.TabStop = False
        '
        'Lbl_Dt_Retirada
        '
        Me.Lbl_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirada.AutoSize = True
        Me.Lbl_Dt_Retirada.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirada.Location = New System.Drawing.Point(728, 20)
        Me.Lbl_Dt_Retirada.Name = "Lbl_Dt_Retirada"
        Me.Lbl_Dt_Retirada.Size = New System.Drawing.Size(74, 15)
        Me.Lbl_Dt_Retirada.TabIndex = 4
        Me.Lbl_Dt_Retirada.Text = "Retirado em:"
        Me.Lbl_Dt_Retirada.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Retirada
        '
        Me.Dtp_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(808, 16)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 5
        '
        'Txt_Ds_Eq_Regulador_Old
        '
        Me.Txt_Ds_Eq_Regulador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Regulador_Old.Location = New System.Drawing.Point(73, 41)
        Me.Txt_Ds_Eq_Regulador_Old.MaxLength = 255
        Me.Txt_Ds_Eq_Regulador_Old.Name = "Txt_Ds_Eq_Regulador_Old"
        Me.Txt_Ds_Eq_Regulador_Old.ReadOnly = True
        Me.Txt_Ds_Eq_Regulador_Old.Size = New System.Drawing.Size(830, 23)
        Me.Txt_Ds_Eq_Regulador_Old.TabIndex = 7
        Me.Txt_Ds_Eq_Regulador_Old.TabStop = False
        '
        'Lbl_Ds_Eq_Regulador_Old
        '
        Me.Lbl_Ds_Eq_Regulador_Old.AutoSize = True
        Me.Lbl_Ds_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Regulador_Old.Location = New System.Drawing.Point(6, 45)
        Me.Lbl_Ds_Eq_Regulador_Old.Name = "Lbl_Ds_Eq_Regulador_Old"
        Me.Lbl_Ds_Eq_Regulador_Old.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Regulador_Old.TabIndex = 6
        Me.Lbl_Ds_Eq_Regulador_Old.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Regulador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Eq_Regulador_Old
        '
        Me.Txt_Id_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Regulador_Old.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Eq_Regulador_Old.MaxLength = 20
        Me.Txt_Id_Eq_Regulador_Old.Name = "Txt_Id_Eq_Regulador_Old"
        Me.Txt_Id_Eq_Regulador_Old.ReadOnly = True
        Me.Txt_Id_Eq_Regulador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Regulador_Old.TabIndex = 1
        Me.Txt_Id_Eq_Regulador_Old.TabStop = False
        Me.Txt_Id_Eq_Regulador_Old.Text = "0"
        Me.Txt_Id_Eq_Regulador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Eq_Regulador_Old
        '
        Me.Lbl_Id_Eq_Regulador_Old.AutoSize = True
        Me.Lbl_Id_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Regulador_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Eq_Regulador_Old.Name = "Lbl_Id_Eq_Regulador_Old"
        Me.Lbl_Id_Eq_Regulador_Old.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Regulador_Old.TabIndex = 0
        Me.Lbl_Id_Eq_Regulador_Old.Text = "Código:"
        Me.Lbl_Id_Eq_Regulador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Gbx_Os_Comercial.Name = "Gbx_Os_Comercial"
        Me.Gbx_Os_Comercial.Size = New System.Drawing.Size(909, 44)
        Me.Gbx_Os_Comercial.TabIndex = 1
        Me.Gbx_Os_Comercial.TabStop = False
        Me.Gbx_Os_Comercial.Text = "O.S. - Comercial"
        '
        'Txt_Class_Comercial
        '
        Me.Txt_Class_Comercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Class_Comercial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Class_Comercial.Location = New System.Drawing.Point(341, 16)
        Me.Txt_Class_Comercial.MaxLength = 255
        Me.Txt_Class_Comercial.Name = "Txt_Class_Comercial"
        Me.Txt_Class_Comercial.ReadOnly = True
        Me.Txt_Class_Comercial.Size = New System.Drawing.Size(562, 23)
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
        Me.Txt_Id_Sub_Os_Comercial.TabStop = False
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
        Me.Txt_Id_Os_Comercial.TabStop = False
        Me.Txt_Id_Os_Comercial.Text = "0"
        Me.Txt_Id_Os_Comercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gbx_Eq_Regulador_Instalar
        '
        Me.Gbx_Eq_Regulador_Instalar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Nr_Serie_New)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Lbl_Nr_Serie_New)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Lbl_Saida)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Ds_Saida_Almox)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Id_Saida_Almox)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Lbl_Pat_Det)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Id_Pat_Det)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Lbl_Regiao)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Id_Regiao)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Sg_Regiao)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Ds_Regiao)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Lbl_Dt_Instalacao)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Dtp_Dt_Instalacao)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Btn_Cadastro_Eq_Regulador)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Btn_Localiza_Eq_Regulador)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Ds_Eq_Regulador)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Lbl_Ds_Eq_Regulador_New)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Txt_Id_Eq_Regulador)
        Me.Gbx_Eq_Regulador_Instalar.Controls.Add(Me.Lbl_Id_Eq_Regulador_New)
        Me.Gbx_Eq_Regulador_Instalar.Location = New System.Drawing.Point(6, 306)
        Me.Gbx_Eq_Regulador_Instalar.Name = "Gbx_Eq_Regulador_Instalar"
        Me.Gbx_Eq_Regulador_Instalar.Size = New System.Drawing.Size(909, 143)
        Me.Gbx_Eq_Regulador_Instalar.TabIndex = 4
        Me.Gbx_Eq_Regulador_Instalar.TabStop = False
        Me.Gbx_Eq_Regulador_Instalar.Text = "Equipamento Regulador - Instalar"
        '
        'Txt_Nr_Serie_New
        '
        Me.Txt_Nr_Serie_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Nr_Serie_New.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Nr_Serie_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nr_Serie_New.Location = New System.Drawing.Point(321, 16)
        Me.Txt_Nr_Serie_New.MaxLength = 50
        Me.Txt_Nr_Serie_New.Name = "Txt_Nr_Serie_New"
        Me.Txt_Nr_Serie_New.ReadOnly = True
        Me.Txt_Nr_Serie_New.Size = New System.Drawing.Size(386, 23)
        Me.Txt_Nr_Serie_New.TabIndex = 5
        Me.Txt_Nr_Serie_New.TabStop = False
        '
        'Lbl_Nr_Serie_New
        '
        Me.Lbl_Nr_Serie_New.AutoSize = True
        Me.Lbl_Nr_Serie_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nr_Serie_New.Location = New System.Drawing.Point(261, 20)
        Me.Lbl_Nr_Serie_New.Name = "Lbl_Nr_Serie_New"
        Me.Lbl_Nr_Serie_New.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Nr_Serie_New.TabIndex = 4
        Me.Lbl_Nr_Serie_New.Text = "Número:"
        Me.Lbl_Nr_Serie_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Saida
        '
        Me.Lbl_Saida.AutoSize = True
        Me.Lbl_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Saida.Location = New System.Drawing.Point(6, 120)
        Me.Lbl_Saida.Name = "Lbl_Saida"
        Me.Lbl_Saida.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_Saida.TabIndex = 19
        Me.Lbl_Saida.Text = "Requisição:"
        Me.Lbl_Saida.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Saida_Almox
        '
        Me.Txt_Ds_Saida_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Saida_Almox.Location = New System.Drawing.Point(209, 116)
        Me.Txt_Ds_Saida_Almox.MaxLength = 255
        Me.Txt_Ds_Saida_Almox.Name = "Txt_Ds_Saida_Almox"
        Me.Txt_Ds_Saida_Almox.ReadOnly = True
        Me.Txt_Ds_Saida_Almox.Size = New System.Drawing.Size(694, 23)
        Me.Txt_Ds_Saida_Almox.TabIndex = 21
        Me.Txt_Ds_Saida_Almox.TabStop = False
        '
        'Txt_Id_Saida_Almox
        '
        Me.Txt_Id_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Saida_Almox.Location = New System.Drawing.Point(73, 116)
        Me.Txt_Id_Saida_Almox.MaxLength = 20
        Me.Txt_Id_Saida_Almox.Name = "Txt_Id_Saida_Almox"
        Me.Txt_Id_Saida_Almox.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Saida_Almox.TabIndex = 20
        Me.Txt_Id_Saida_Almox.Text = "0"
        Me.Txt_Id_Saida_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Location = New System.Drawing.Point(391, 91)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.Size = New System.Drawing.Size(512, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.TabIndex = 18
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida.TabStop = False
        '
        'Lbl_Pat_Det
        '
        Me.Lbl_Pat_Det.AutoSize = True
        Me.Lbl_Pat_Det.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pat_Det.Location = New System.Drawing.Point(6, 95)
        Me.Lbl_Pat_Det.Name = "Lbl_Pat_Det"
        Me.Lbl_Pat_Det.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Pat_Det.TabIndex = 14
        Me.Lbl_Pat_Det.Text = "Vida:"
        Me.Lbl_Pat_Det.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Pat_Det
        '
        Me.Txt_Id_Pat_Det.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Pat_Det.Location = New System.Drawing.Point(73, 91)
        Me.Txt_Id_Pat_Det.MaxLength = 20
        Me.Txt_Id_Pat_Det.Name = "Txt_Id_Pat_Det"
        Me.Txt_Id_Pat_Det.ReadOnly = True
        Me.Txt_Id_Pat_Det.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Pat_Det.TabIndex = 15
        Me.Txt_Id_Pat_Det.TabStop = False
        Me.Txt_Id_Pat_Det.Text = "0"
        Me.Txt_Id_Pat_Det.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Modelo_Ordem_Bd_Vida
        '
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Location = New System.Drawing.Point(209, 91)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.MaxLength = 10
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Modelo_Ordem_Bd_Vida"
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.Size = New System.Drawing.Size(33, 23)
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TabIndex = 16
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TabStop = False
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Pat_Det_Cod_Ordem_Bd_Vida
        '
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Location = New System.Drawing.Point(248, 91)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.MaxLength = 255
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Name = "Txt_Pat_Det_Cod_Ordem_Bd_Vida"
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.ReadOnly = True
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.TabIndex = 17
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida.TabStop = False
        '
        'Lbl_Regiao
        '
        Me.Lbl_Regiao.AutoSize = True
        Me.Lbl_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Regiao.Location = New System.Drawing.Point(6, 70)
        Me.Lbl_Regiao.Name = "Lbl_Regiao"
        Me.Lbl_Regiao.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Regiao.TabIndex = 10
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
        Me.Txt_Id_Regiao.TabIndex = 11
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
        Me.Txt_Sg_Regiao.TabIndex = 12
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
        Me.Txt_Ds_Regiao.Size = New System.Drawing.Size(655, 23)
        Me.Txt_Ds_Regiao.TabIndex = 13
        Me.Txt_Ds_Regiao.TabStop = False
        '
        'Lbl_Dt_Instalacao
        '
        Me.Lbl_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao.AutoSize = True
        Me.Lbl_Dt_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao.Location = New System.Drawing.Point(724, 20)
        Me.Lbl_Dt_Instalacao.Name = "Lbl_Dt_Instalacao"
        Me.Lbl_Dt_Instalacao.Size = New System.Drawing.Size(78, 15)
        Me.Lbl_Dt_Instalacao.TabIndex = 6
        Me.Lbl_Dt_Instalacao.Text = "Instalado em:"
        Me.Lbl_Dt_Instalacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Instalacao
        '
        Me.Dtp_Dt_Instalacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Instalacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Instalacao.Location = New System.Drawing.Point(808, 16)
        Me.Dtp_Dt_Instalacao.Name = "Dtp_Dt_Instalacao"
        Me.Dtp_Dt_Instalacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Instalacao.TabIndex = 7
        '
        'Btn_Cadastro_Eq_Regulador
        '
        Me.Btn_Cadastro_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Eq_Regulador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Eq_Regulador.Location = New System.Drawing.Point(232, 16)
        Me.Btn_Cadastro_Eq_Regulador.Name = "Btn_Cadastro_Eq_Regulador"
        Me.Btn_Cadastro_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Eq_Regulador.TabIndex = 3
        Me.Btn_Cadastro_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Eq_Regulador, "Cadastro")
        Me.Btn_Cadastro_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Eq_Regulador
        '
        Me.Btn_Localiza_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Eq_Regulador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Eq_Regulador.Location = New System.Drawing.Point(209, 16)
        Me.Btn_Localiza_Eq_Regulador.Name = "Btn_Localiza_Eq_Regulador"
        Me.Btn_Localiza_Eq_Regulador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Eq_Regulador.TabIndex = 2
        Me.Btn_Localiza_Eq_Regulador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Eq_Regulador, "Localiza")
        Me.Btn_Localiza_Eq_Regulador.UseVisualStyleBackColor = True
        '
        'Txt_Ds_Eq_Regulador
        '
        Me.Txt_Ds_Eq_Regulador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Regulador.Location = New System.Drawing.Point(73, 41)
        Me.Txt_Ds_Eq_Regulador.MaxLength = 255
        Me.Txt_Ds_Eq_Regulador.Name = "Txt_Ds_Eq_Regulador"
        Me.Txt_Ds_Eq_Regulador.ReadOnly = True
        Me.Txt_Ds_Eq_Regulador.Size = New System.Drawing.Size(830, 23)
        Me.Txt_Ds_Eq_Regulador.TabIndex = 9
        Me.Txt_Ds_Eq_Regulador.TabStop = False
        '
        'Lbl_Ds_Eq_Regulador_New
        '
        Me.Lbl_Ds_Eq_Regulador_New.AutoSize = True
        Me.Lbl_Ds_Eq_Regulador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Regulador_New.Location = New System.Drawing.Point(6, 45)
        Me.Lbl_Ds_Eq_Regulador_New.Name = "Lbl_Ds_Eq_Regulador_New"
        Me.Lbl_Ds_Eq_Regulador_New.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Regulador_New.TabIndex = 8
        Me.Lbl_Ds_Eq_Regulador_New.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Regulador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Eq_Regulador
        '
        Me.Txt_Id_Eq_Regulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Regulador.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Eq_Regulador.MaxLength = 20
        Me.Txt_Id_Eq_Regulador.Name = "Txt_Id_Eq_Regulador"
        Me.Txt_Id_Eq_Regulador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Regulador.TabIndex = 1
        Me.Txt_Id_Eq_Regulador.TabStop = False
        Me.Txt_Id_Eq_Regulador.Text = "0"
        Me.Txt_Id_Eq_Regulador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Eq_Regulador_New
        '
        Me.Lbl_Id_Eq_Regulador_New.AutoSize = True
        Me.Lbl_Id_Eq_Regulador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Regulador_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Id_Eq_Regulador_New.Name = "Lbl_Id_Eq_Regulador_New"
        Me.Lbl_Id_Eq_Regulador_New.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Regulador_New.TabIndex = 0
        Me.Lbl_Id_Eq_Regulador_New.Text = "Código:"
        Me.Lbl_Id_Eq_Regulador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Tipo_Motivo_Movimento
        '
        Me.Gbx_Tipo_Motivo_Movimento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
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
        Me.Gbx_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(6, 449)
        Me.Gbx_Tipo_Motivo_Movimento.Name = "Gbx_Tipo_Motivo_Movimento"
        Me.Gbx_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(909, 103)
        Me.Gbx_Tipo_Motivo_Movimento.TabIndex = 5
        Me.Gbx_Tipo_Motivo_Movimento.TabStop = False
        Me.Gbx_Tipo_Motivo_Movimento.Text = "Motivo"
        '
        'Chk_Desativa
        '
        Me.Chk_Desativa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Desativa.AutoSize = True
        Me.Chk_Desativa.Location = New System.Drawing.Point(833, 18)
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
        Me.Txt_Observacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Observacao.Location = New System.Drawing.Point(52, 41)
        Me.Txt_Observacao.MaxLength = 255
        Me.Txt_Observacao.Multiline = True
        Me.Txt_Observacao.Name = "Txt_Observacao"
        Me.Txt_Observacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Observacao.Size = New System.Drawing.Size(851, 56)
        Me.Txt_Observacao.TabIndex = 12
        '
        'Btn_Reg_Ult_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(278, 16)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ult_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(209, 16)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Name = "Btn_Reg_Pri_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(255, 16)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Name = "Btn_Reg_Prox_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(232, 16)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ant_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Motivo_Movimento
        '
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(301, 16)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Name = "Btn_Cadastro_Tipo_Motivo_Movimento"
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Motivo_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Motivo_Movimento
        '
        Me.Txt_Sg_Tipo_Motivo_Movimento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(328, 16)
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
        Me.Txt_Ds_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(370, 16)
        Me.Txt_Ds_Tipo_Motivo_Movimento.MaxLength = 255
        Me.Txt_Ds_Tipo_Motivo_Movimento.Name = "Txt_Ds_Tipo_Motivo_Movimento"
        Me.Txt_Ds_Tipo_Motivo_Movimento.ReadOnly = True
        Me.Txt_Ds_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(457, 23)
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabIndex = 9
        Me.Txt_Ds_Tipo_Motivo_Movimento.TabStop = False
        '
        'Btn_Localiza_Tipo_Motivo_Movimento
        '
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(186, 16)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Name = "Btn_Localiza_Tipo_Motivo_Movimento"
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Motivo_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Id_Tipo_Motivo_Movimento
        '
        Me.Txt_Id_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(52, 16)
        Me.Txt_Id_Tipo_Motivo_Movimento.MaxLength = 20
        Me.Txt_Id_Tipo_Motivo_Movimento.Name = "Txt_Id_Tipo_Motivo_Movimento"
        Me.Txt_Id_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Motivo_Movimento.TabIndex = 1
        Me.Txt_Id_Tipo_Motivo_Movimento.Text = "0"
        Me.Txt_Id_Tipo_Motivo_Movimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Tpg_Almoxarifado
        '
        Me.Tcl_Dados_Tpg_Almoxarifado.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Saida_Almox)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Eq_Eq_Regulador_New)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Laudo_Almox)
        Me.Tcl_Dados_Tpg_Almoxarifado.Controls.Add(Me.Gbx_Eq_Regulador_Old)
        Me.Tcl_Dados_Tpg_Almoxarifado.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Almoxarifado.Name = "Tcl_Dados_Tpg_Almoxarifado"
        Me.Tcl_Dados_Tpg_Almoxarifado.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Almoxarifado.Size = New System.Drawing.Size(924, 559)
        Me.Tcl_Dados_Tpg_Almoxarifado.TabIndex = 1
        Me.Tcl_Dados_Tpg_Almoxarifado.Text = "Almoxarifado"
        '
        'Gbx_Laudo_Almox
        '
        Me.Gbx_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Dwg_Laudo_Det_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Id_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Tipo_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Sub_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Sub_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Tipo_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Ordem_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Data_Apontamento_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Data_Apontamento_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Txt_Data_Laudo_Almox)
        Me.Gbx_Laudo_Almox.Controls.Add(Me.Lbl_Data_Laudo_Almox)
        Me.Gbx_Laudo_Almox.ForeColor = System.Drawing.Color.Red
        Me.Gbx_Laudo_Almox.Location = New System.Drawing.Point(6, 116)
        Me.Gbx_Laudo_Almox.Name = "Gbx_Laudo_Almox"
        Me.Gbx_Laudo_Almox.Size = New System.Drawing.Size(911, 165)
        Me.Gbx_Laudo_Almox.TabIndex = 1
        Me.Gbx_Laudo_Almox.TabStop = False
        Me.Gbx_Laudo_Almox.Text = "Laudo"
        '
        'Dwg_Laudo_Det_Almox
        '
        Me.Dwg_Laudo_Det_Almox.AllowUserToAddRows = False
        Me.Dwg_Laudo_Det_Almox.AllowUserToDeleteRows = False
        Me.Dwg_Laudo_Det_Almox.AllowUserToOrderColumns = True
        Me.Dwg_Laudo_Det_Almox.AllowUserToResizeRows = False
        Me.Dwg_Laudo_Det_Almox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dwg_Laudo_Det_Almox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dwg_Laudo_Det_Almox.EnableHeadersVisualStyles = False
        Me.Dwg_Laudo_Det_Almox.Location = New System.Drawing.Point(7, 45)
        Me.Dwg_Laudo_Det_Almox.MultiSelect = False
        Me.Dwg_Laudo_Det_Almox.Name = "Dwg_Laudo_Det_Almox"
        Me.Dwg_Laudo_Det_Almox.ReadOnly = True
        Me.Dwg_Laudo_Det_Almox.RowHeadersVisible = False
        Me.Dwg_Laudo_Det_Almox.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dwg_Laudo_Det_Almox.ShowCellErrors = False
        Me.Dwg_Laudo_Det_Almox.ShowCellToolTips = False
        Me.Dwg_Laudo_Det_Almox.ShowEditingIcon = False
        Me.Dwg_Laudo_Det_Almox.ShowRowErrors = False
        Me.Dwg_Laudo_Det_Almox.Size = New System.Drawing.Size(896, 114)
        Me.Dwg_Laudo_Det_Almox.TabIndex = 11
        '
        'Txt_Id_Ordem_Laudo_Almox
        '
        Me.Txt_Id_Ordem_Laudo_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Laudo_Almox.Location = New System.Drawing.Point(876, 16)
        Me.Txt_Id_Ordem_Laudo_Almox.MaxLength = 20
        Me.Txt_Id_Ordem_Laudo_Almox.Name = "Txt_Id_Ordem_Laudo_Almox"
        Me.Txt_Id_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Id_Ordem_Laudo_Almox.Size = New System.Drawing.Size(27, 23)
        Me.Txt_Id_Ordem_Laudo_Almox.TabIndex = 10
        Me.Txt_Id_Ordem_Laudo_Almox.TabStop = False
        Me.Txt_Id_Ordem_Laudo_Almox.Text = "0"
        Me.Txt_Id_Ordem_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_Id_Ordem_Laudo_Almox.Visible = False
        '
        'Lbl_Tipo_Ordem_Laudo_Almox
        '
        Me.Lbl_Tipo_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(677, 20)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Name = "Lbl_Tipo_Ordem_Laudo_Almox"
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Ordem_Laudo_Almox.TabIndex = 8
        Me.Lbl_Tipo_Ordem_Laudo_Almox.Text = "Tipo:"
        Me.Lbl_Tipo_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Sub_Ordem_Laudo_Almox
        '
        Me.Lbl_Sub_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(457, 20)
        Me.Lbl_Sub_Ordem_Laudo_Almox.Name = "Lbl_Sub_Ordem_Laudo_Almox"
        Me.Lbl_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(72, 15)
        Me.Lbl_Sub_Ordem_Laudo_Almox.TabIndex = 6
        Me.Lbl_Sub_Ordem_Laudo_Almox.Text = "Sub-Ordem:"
        Me.Lbl_Sub_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Ordem_Laudo_Almox
        '
        Me.Lbl_Ordem_Laudo_Almox.AutoSize = True
        Me.Lbl_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Ordem_Laudo_Almox.Location = New System.Drawing.Point(262, 20)
        Me.Lbl_Ordem_Laudo_Almox.Name = "Lbl_Ordem_Laudo_Almox"
        Me.Lbl_Ordem_Laudo_Almox.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Ordem_Laudo_Almox.TabIndex = 4
        Me.Lbl_Ordem_Laudo_Almox.Text = "Ordem:"
        Me.Lbl_Ordem_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sub_Ordem_Laudo_Almox
        '
        Me.Txt_Sub_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sub_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sub_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Sub_Ordem_Laudo_Almox.Location = New System.Drawing.Point(535, 16)
        Me.Txt_Sub_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Sub_Ordem_Laudo_Almox.Name = "Txt_Sub_Ordem_Laudo_Almox"
        Me.Txt_Sub_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Sub_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Sub_Ordem_Laudo_Almox.TabIndex = 7
        Me.Txt_Sub_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Tipo_Ordem_Laudo_Almox
        '
        Me.Txt_Tipo_Ordem_Laudo_Almox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Tipo_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Tipo_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tipo_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Tipo_Ordem_Laudo_Almox.Location = New System.Drawing.Point(716, 16)
        Me.Txt_Tipo_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Tipo_Ordem_Laudo_Almox.Name = "Txt_Tipo_Ordem_Laudo_Almox"
        Me.Txt_Tipo_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Tipo_Ordem_Laudo_Almox.Size = New System.Drawing.Size(187, 23)
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabIndex = 9
        Me.Txt_Tipo_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Ordem_Laudo_Almox
        '
        Me.Txt_Ordem_Laudo_Almox.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ordem_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ordem_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Ordem_Laudo_Almox.Location = New System.Drawing.Point(315, 16)
        Me.Txt_Ordem_Laudo_Almox.MaxLength = 255
        Me.Txt_Ordem_Laudo_Almox.Name = "Txt_Ordem_Laudo_Almox"
        Me.Txt_Ordem_Laudo_Almox.ReadOnly = True
        Me.Txt_Ordem_Laudo_Almox.Size = New System.Drawing.Size(136, 23)
        Me.Txt_Ordem_Laudo_Almox.TabIndex = 5
        Me.Txt_Ordem_Laudo_Almox.TabStop = False
        '
        'Txt_Data_Apontamento_Laudo_Almox
        '
        Me.Txt_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(184, 16)
        Me.Txt_Data_Apontamento_Laudo_Almox.MaxLength = 255
        Me.Txt_Data_Apontamento_Laudo_Almox.Name = "Txt_Data_Apontamento_Laudo_Almox"
        Me.Txt_Data_Apontamento_Laudo_Almox.ReadOnly = True
        Me.Txt_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Apontamento_Laudo_Almox.TabIndex = 3
        Me.Txt_Data_Apontamento_Laudo_Almox.TabStop = False
        Me.Txt_Data_Apontamento_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Apontamento_Laudo_Almox
        '
        Me.Lbl_Data_Apontamento_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Apontamento_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Apontamento_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Apontamento_Laudo_Almox.Location = New System.Drawing.Point(132, 20)
        Me.Lbl_Data_Apontamento_Laudo_Almox.Name = "Lbl_Data_Apontamento_Laudo_Almox"
        Me.Lbl_Data_Apontamento_Laudo_Almox.Size = New System.Drawing.Size(46, 15)
        Me.Lbl_Data_Apontamento_Laudo_Almox.TabIndex = 2
        Me.Lbl_Data_Apontamento_Laudo_Almox.Text = "Apont.:"
        Me.Lbl_Data_Apontamento_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Data_Laudo_Almox
        '
        Me.Txt_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Data_Laudo_Almox.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Data_Laudo_Almox.MaxLength = 255
        Me.Txt_Data_Laudo_Almox.Name = "Txt_Data_Laudo_Almox"
        Me.Txt_Data_Laudo_Almox.ReadOnly = True
        Me.Txt_Data_Laudo_Almox.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Data_Laudo_Almox.TabIndex = 1
        Me.Txt_Data_Laudo_Almox.TabStop = False
        Me.Txt_Data_Laudo_Almox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Data_Laudo_Almox
        '
        Me.Lbl_Data_Laudo_Almox.AutoSize = True
        Me.Lbl_Data_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Data_Laudo_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Data_Laudo_Almox.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Data_Laudo_Almox.Name = "Lbl_Data_Laudo_Almox"
        Me.Lbl_Data_Laudo_Almox.Size = New System.Drawing.Size(43, 15)
        Me.Lbl_Data_Laudo_Almox.TabIndex = 0
        Me.Lbl_Data_Laudo_Almox.Text = "Laudo:"
        Me.Lbl_Data_Laudo_Almox.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gbx_Eq_Regulador_Old
        '
        Me.Gbx_Eq_Regulador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Vl_Tipo_Corrrente_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Lbl_Tipo_Corrrente_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Ds_Tipo_Corrrente_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Id_Tipo_Corrrente_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Sg_Tipo_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Lbl_Tipo_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Ds_Tipo_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Id_Tipo_Eq_Regulador_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Lbl_Material_Almox_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Ds_Material_Almox_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Id_Material_Almox_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Vl_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Lbl_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Ds_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Regulador_Old.Controls.Add(Me.Txt_Id_Tipo_Potencia_Aparente_Old)
        Me.Gbx_Eq_Regulador_Old.Location = New System.Drawing.Point(6, 6)
        Me.Gbx_Eq_Regulador_Old.Name = "Gbx_Eq_Regulador_Old"
        Me.Gbx_Eq_Regulador_Old.Size = New System.Drawing.Size(911, 110)
        Me.Gbx_Eq_Regulador_Old.TabIndex = 0
        Me.Gbx_Eq_Regulador_Old.TabStop = False
        Me.Gbx_Eq_Regulador_Old.Text = "Equipamento Regulador - Retirar"
        '
        'Txt_Vl_Tipo_Corrrente_Old
        '
        Me.Txt_Vl_Tipo_Corrrente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrrente_Old.Enabled = False
        Me.Txt_Vl_Tipo_Corrrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrrente_Old.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Vl_Tipo_Corrrente_Old.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrrente_Old.Name = "Txt_Vl_Tipo_Corrrente_Old"
        Me.Txt_Vl_Tipo_Corrrente_Old.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrrente_Old.TabIndex = 10
        Me.Txt_Vl_Tipo_Corrrente_Old.TabStop = False
        Me.Txt_Vl_Tipo_Corrrente_Old.Text = "0,00"
        Me.Txt_Vl_Tipo_Corrrente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Corrrente_Old, "Valor do tipo de corrente norminal (A)")
        '
        'Lbl_Tipo_Corrrente_Old
        '
        Me.Lbl_Tipo_Corrrente_Old.AutoSize = True
        Me.Lbl_Tipo_Corrrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrrente_Old.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Tipo_Corrrente_Old.Name = "Lbl_Tipo_Corrrente_Old"
        Me.Lbl_Tipo_Corrrente_Old.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Tipo_Corrrente_Old.TabIndex = 8
        Me.Lbl_Tipo_Corrrente_Old.Text = "C.N.A:"
        Me.Lbl_Tipo_Corrrente_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Corrrente_Old, "Tipo de corrente norminal (A)")
        '
        'Txt_Ds_Tipo_Corrrente_Old
        '
        Me.Txt_Ds_Tipo_Corrrente_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Corrrente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrrente_Old.Enabled = False
        Me.Txt_Ds_Tipo_Corrrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrrente_Old.Location = New System.Drawing.Point(283, 60)
        Me.Txt_Ds_Tipo_Corrrente_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrrente_Old.Name = "Txt_Ds_Tipo_Corrrente_Old"
        Me.Txt_Ds_Tipo_Corrrente_Old.Size = New System.Drawing.Size(621, 23)
        Me.Txt_Ds_Tipo_Corrrente_Old.TabIndex = 11
        Me.Txt_Ds_Tipo_Corrrente_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Corrrente_Old, "Descrição do tipo de corrente norminal (A)")
        '
        'Txt_Id_Tipo_Corrrente_Old
        '
        Me.Txt_Id_Tipo_Corrrente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrrente_Old.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Tipo_Corrrente_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Corrrente_Old.Name = "Txt_Id_Tipo_Corrrente_Old"
        Me.Txt_Id_Tipo_Corrrente_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Corrrente_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrrente_Old.TabIndex = 9
        Me.Txt_Id_Tipo_Corrrente_Old.TabStop = False
        Me.Txt_Id_Tipo_Corrrente_Old.Text = "0"
        Me.Txt_Id_Tipo_Corrrente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Corrrente_Old, "Códdigo do tipo de corrente norminal (A)")
        '
        'Txt_Sg_Tipo_Eq_Regulador_Old
        '
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.Enabled = False
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.MaxLength = 2
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.Name = "Txt_Sg_Tipo_Eq_Regulador_Old"
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.TabIndex = 6
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Regulador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Eq_Regulador_Old, "Sigla do tipo de equipamento regulador")
        '
        'Lbl_Tipo_Eq_Regulador_Old
        '
        Me.Lbl_Tipo_Eq_Regulador_Old.AutoSize = True
        Me.Lbl_Tipo_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Regulador_Old.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Tipo_Eq_Regulador_Old.Name = "Lbl_Tipo_Eq_Regulador_Old"
        Me.Lbl_Tipo_Eq_Regulador_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Eq_Regulador_Old.TabIndex = 4
        Me.Lbl_Tipo_Eq_Regulador_Old.Text = "Tipo:"
        Me.Lbl_Tipo_Eq_Regulador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Eq_Regulador_Old, "Tipo de equipamento regulador")
        '
        'Txt_Ds_Tipo_Eq_Regulador_Old
        '
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.Enabled = False
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.Location = New System.Drawing.Point(225, 38)
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.Name = "Txt_Ds_Tipo_Eq_Regulador_Old"
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.Size = New System.Drawing.Size(679, 23)
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.TabIndex = 7
        Me.Txt_Ds_Tipo_Eq_Regulador_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Eq_Regulador_Old, "Descrição do tipo de equipamento regulador")
        '
        'Txt_Id_Tipo_Eq_Regulador_Old
        '
        Me.Txt_Id_Tipo_Eq_Regulador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Regulador_Old.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Tipo_Eq_Regulador_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Regulador_Old.Name = "Txt_Id_Tipo_Eq_Regulador_Old"
        Me.Txt_Id_Tipo_Eq_Regulador_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Eq_Regulador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Regulador_Old.TabIndex = 5
        Me.Txt_Id_Tipo_Eq_Regulador_Old.TabStop = False
        Me.Txt_Id_Tipo_Eq_Regulador_Old.Text = "0"
        Me.Txt_Id_Tipo_Eq_Regulador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Eq_Regulador_Old, "Código do tipo de equipamento regulador")
        '
        'Lbl_Material_Almox_Old
        '
        Me.Lbl_Material_Almox_Old.AutoSize = True
        Me.Lbl_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Old.Location = New System.Drawing.Point(6, 86)
        Me.Lbl_Material_Almox_Old.Name = "Lbl_Material_Almox_Old"
        Me.Lbl_Material_Almox_Old.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Material_Almox_Old.TabIndex = 12
        Me.Lbl_Material_Almox_Old.Text = "Mat.:"
        Me.Lbl_Material_Almox_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Material_Almox_Old, "Material no almoxarifado")
        '
        'Txt_Ds_Material_Almox_Old
        '
        Me.Txt_Ds_Material_Almox_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Old.Enabled = False
        Me.Txt_Ds_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Old.Location = New System.Drawing.Point(183, 82)
        Me.Txt_Ds_Material_Almox_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Old.Name = "Txt_Ds_Material_Almox_Old"
        Me.Txt_Ds_Material_Almox_Old.Size = New System.Drawing.Size(721, 23)
        Me.Txt_Ds_Material_Almox_Old.TabIndex = 14
        Me.Txt_Ds_Material_Almox_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Material_Almox_Old, "Descrição do material no almoxarifado")
        '
        'Txt_Id_Material_Almox_Old
        '
        Me.Txt_Id_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Old.Location = New System.Drawing.Point(54, 82)
        Me.Txt_Id_Material_Almox_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Old.Name = "Txt_Id_Material_Almox_Old"
        Me.Txt_Id_Material_Almox_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Old.TabIndex = 13
        Me.Txt_Id_Material_Almox_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Material_Almox_Old, "Código do material no almoxarifado")
        '
        'Txt_Vl_Tipo_Potencia_Aparente_Old
        '
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Enabled = False
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(183, 16)
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.MaxLength = 18
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Name = "Txt_Vl_Tipo_Potencia_Aparente_Old"
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.TabIndex = 2
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.TabStop = False
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.Text = "0,00"
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Potencia_Aparente_Old, "Valor do tipo de potência nominal")
        '
        'Lbl_Tipo_Potencia_Aparente_Old
        '
        Me.Lbl_Tipo_Potencia_Aparente_Old.AutoSize = True
        Me.Lbl_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Potencia_Aparente_Old.Name = "Lbl_Tipo_Potencia_Aparente_Old"
        Me.Lbl_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(31, 15)
        Me.Lbl_Tipo_Potencia_Aparente_Old.TabIndex = 0
        Me.Lbl_Tipo_Potencia_Aparente_Old.Text = "Pot.:"
        Me.Lbl_Tipo_Potencia_Aparente_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Potencia_Aparente_Old, "Tipo de potência nominal")
        '
        'Txt_Ds_Tipo_Potencia_Aparente_Old
        '
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Enabled = False
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(283, 16)
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Name = "Txt_Ds_Tipo_Potencia_Aparente_Old"
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(621, 23)
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.TabIndex = 3
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Potencia_Aparente_Old, "Descrição do tipo de potência nominal")
        '
        'Txt_Id_Tipo_Potencia_Aparente_Old
        '
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Name = "Txt_Id_Tipo_Potencia_Aparente_Old"
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.TabIndex = 1
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.TabStop = False
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.Text = "0"
        Me.Txt_Id_Tipo_Potencia_Aparente_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Potencia_Aparente_Old, "Código do tipo de potência nominal")
        '
        'Tcl_Dados
        '
        Me.Tcl_Dados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Requisicao, 0, 1)
        Me.Tlp_Validacao.Controls.Add(Me.Txt_Analise_Laudo, 0, 0)
        Me.Tlp_Validacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tlp_Validacao.Location = New System.Drawing.Point(3, 3)
        Me.Tlp_Validacao.Name = "Tlp_Validacao"
        Me.Tlp_Validacao.RowCount = 2
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Tlp_Validacao.Size = New System.Drawing.Size(918, 553)
        Me.Tlp_Validacao.TabIndex = 0
        '
        'Txt_Analise_Requisicao
        '
        Me.Txt_Analise_Requisicao.AcceptsReturn = True
        Me.Txt_Analise_Requisicao.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Requisicao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Requisicao.Location = New System.Drawing.Point(3, 279)
        Me.Txt_Analise_Requisicao.Multiline = True
        Me.Txt_Analise_Requisicao.Name = "Txt_Analise_Requisicao"
        Me.Txt_Analise_Requisicao.ReadOnly = True
        Me.Txt_Analise_Requisicao.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Requisicao.Size = New System.Drawing.Size(912, 271)
        Me.Txt_Analise_Requisicao.TabIndex = 1
        Me.Txt_Analise_Requisicao.TabStop = False
        '
        'Txt_Analise_Laudo
        '
        Me.Txt_Analise_Laudo.AcceptsReturn = True
        Me.Txt_Analise_Laudo.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Analise_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Analise_Laudo.Location = New System.Drawing.Point(3, 3)
        Me.Txt_Analise_Laudo.Multiline = True
        Me.Txt_Analise_Laudo.Name = "Txt_Analise_Laudo"
        Me.Txt_Analise_Laudo.ReadOnly = True
        Me.Txt_Analise_Laudo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Analise_Laudo.Size = New System.Drawing.Size(912, 270)
        Me.Txt_Analise_Laudo.TabIndex = 0
        Me.Txt_Analise_Laudo.TabStop = False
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
        Me.Gbx_Laudo.Controls.Add(Me.Txt_Parecer)
        Me.Gbx_Laudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gbx_Laudo.Location = New System.Drawing.Point(6, 3)
        Me.Gbx_Laudo.Name = "Gbx_Laudo"
        Me.Gbx_Laudo.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.Gbx_Laudo.Size = New System.Drawing.Size(912, 553)
        Me.Gbx_Laudo.TabIndex = 0
        Me.Gbx_Laudo.TabStop = False
        Me.Gbx_Laudo.Text = "Parecer Técnico"
        '
        'Txt_Parecer
        '
        Me.Txt_Parecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Txt_Parecer.Location = New System.Drawing.Point(6, 19)
        Me.Txt_Parecer.MaxLength = 255
        Me.Txt_Parecer.Multiline = True
        Me.Txt_Parecer.Name = "Txt_Parecer"
        Me.Txt_Parecer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Parecer.Size = New System.Drawing.Size(900, 531)
        Me.Txt_Parecer.TabIndex = 0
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
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 646)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(937, 22)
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
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Visible = False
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
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(937, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = My.Resources.Resources.search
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
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = My.Resources.Resources.Impressora32x32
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
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = My.Resources.Resources.seta_primeiro32x32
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
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = My.Resources.Resources.seta_anterior32x32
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
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = My.Resources.Resources.seta_proximo32x32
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
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Visible = False
        '
        'Frm_Movimento_Eq_Regulador_Dmv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(937, 668)
        Me.Controls.Add(Me.Tcl_Dados)
        Me.Controls.Add(Me.Sts_Barra_Situacao)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(953, 707)
        Me.Name = "Frm_Movimento_Eq_Regulador_Dmv"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimento Equipamento Regulador"
        Me.Gbx_Eq_Eq_Regulador_New.ResumeLayout(False)
        Me.Gbx_Eq_Eq_Regulador_New.PerformLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Saida_Almox.ResumeLayout(False)
        Me.Gbx_Saida_Almox.PerformLayout()
        Me.Tcl_Dados_Tpg_Principal.ResumeLayout(False)
        Me.Gbx_Un_Regulador.ResumeLayout(False)
        Me.Gbx_Un_Regulador.PerformLayout()
        Me.Gbx_Pat.ResumeLayout(False)
        Me.Gbx_Pat.PerformLayout()
        Me.Gbx_Eq_Regulador_Retirar.ResumeLayout(False)
        Me.Gbx_Eq_Regulador_Retirar.PerformLayout()
        Me.Gbx_Os_Comercial.ResumeLayout(False)
        Me.Gbx_Os_Comercial.PerformLayout()
        Me.Gbx_Eq_Regulador_Instalar.ResumeLayout(False)
        Me.Gbx_Eq_Regulador_Instalar.PerformLayout()
        Me.Gbx_Tipo_Motivo_Movimento.ResumeLayout(False)
        Me.Gbx_Tipo_Motivo_Movimento.PerformLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.ResumeLayout(False)
        Me.Gbx_Laudo_Almox.ResumeLayout(False)
        Me.Gbx_Laudo_Almox.PerformLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbx_Eq_Regulador_Old.ResumeLayout(False)
        Me.Gbx_Eq_Regulador_Old.PerformLayout()
        Me.Tcl_Dados.ResumeLayout(False)
        Me.Tcl_Dados_Tpg_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.ResumeLayout(False)
        Me.Tlp_Validacao.PerformLayout()
        Me.Tcl_Dados_Tpg_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.ResumeLayout(False)
        Me.Gbx_Laudo.PerformLayout()
        Me.Sts_Barra_Situacao.ResumeLayout(False)
        Me.Sts_Barra_Situacao.PerformLayout()
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
