Partial Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Eq_Transformador_New = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Eq_Transformador_New = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Fases_Polos_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fases_Polos_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Transformador_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Potencia_Aparente_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Potencia_Aparente_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Potencia_Aparente_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Potencia_Aparente_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fases_Polos_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fases_Polos_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Transformador_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Potencia_Aparente_Old = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outra_Saida = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Eq_Transformador_Old = New System.Windows.Forms.Button()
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
        Me.Gbx_Eq_Transformador_Retirar = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Proprietario_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Posicao_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Posicao_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_Eq_Transformador_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Posicao_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Eq_Transformador_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_Old = New System.Windows.Forms.Label()
        Me.Txt_Nr_Serie_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Serie_Old = New System.Windows.Forms.Label()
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
        Me.Txt_Ds_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Transformador_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Transformador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Transformador_Old = New System.Windows.Forms.Label()
        Me.Gbx_Eq_Transformador_Instalar = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Proprietario_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Posicao_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Posicao_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_Eq_Transformador_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Posicao_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Eq_Transformador_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_New = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_New = New System.Windows.Forms.Label()
        Me.Txt_Nr_Serie_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Serie_New = New System.Windows.Forms.Label()
        Me.Lbl_Saida = New System.Windows.Forms.Label()
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Transformador_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Transformador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Transformador_New = New System.Windows.Forms.Label()
        Me.Gbx_Un_Transformador = New System.Windows.Forms.GroupBox()
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Transformador = New System.Windows.Forms.Label()
        Me.Gbx_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Motivo_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Chk_Desativa = New System.Windows.Forms.CheckBox()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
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
        Me.Gbx_Tipo_Pnt_Movimento = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Gbx_Tipo_Pnt_Causas = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Causas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Almoxarifado = New System.Windows.Forms.TabPage()
        Me.Gbx_Saida_Almox = New System.Windows.Forms.GroupBox()
        Me.Dwg_Saida_Det_Almox = New System.Windows.Forms.DataGridView()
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
        Me.Gbx_Eq_Transformador_New = New System.Windows.Forms.GroupBox()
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
        Me.Gbx_Eq_Transformador_Old = New System.Windows.Forms.GroupBox()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Gbx_Laudo = New System.Windows.Forms.GroupBox()
        Me.Txt_Parecer = New System.Windows.Forms.TextBox()
        Me.Pnl_Margin = New System.Windows.Forms.Panel()
        Me.Txt_Status_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Status_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Eq_Transformador_Retirar.SuspendLayout()
        Me.Gbx_Eq_Transformador_Instalar.SuspendLayout()
        Me.Gbx_Un_Transformador.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Movimento.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Causas.SuspendLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Gbx_Saida_Almox.SuspendLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Eq_Transformador_New.SuspendLayout()
        Me.Gbx_Laudo_Almox.SuspendLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Eq_Transformador_Old.SuspendLayout()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Laudo.SuspendLayout()
        Me.Gbx_Laudo.SuspendLayout()
        Me.Pnl_Margin.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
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
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 2
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pat, "Localiza")
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outro_Laudo
        '
        Me.Btn_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(205, 104)
        Me.Btn_Localiza_Outro_Laudo.Name = "Btn_Localiza_Outro_Laudo"
        Me.Btn_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo.TabIndex = 23
        Me.Btn_Localiza_Outro_Laudo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Eq_Transformador_New
        '
        Me.Btn_Cadastro_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Eq_Transformador_New.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Eq_Transformador_New.Location = New System.Drawing.Point(228, 15)
        Me.Btn_Cadastro_Eq_Transformador_New.Name = "Btn_Cadastro_Eq_Transformador_New"
        Me.Btn_Cadastro_Eq_Transformador_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Eq_Transformador_New.TabIndex = 3
        Me.Btn_Cadastro_Eq_Transformador_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Eq_Transformador_New, "Cadastro")
        Me.Btn_Cadastro_Eq_Transformador_New.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Eq_Transformador_New
        '
        Me.Btn_Localiza_Eq_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Eq_Transformador_New.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Eq_Transformador_New.Location = New System.Drawing.Point(205, 15)
        Me.Btn_Localiza_Eq_Transformador_New.Name = "Btn_Localiza_Eq_Transformador_New"
        Me.Btn_Localiza_Eq_Transformador_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Eq_Transformador_New.TabIndex = 2
        Me.Btn_Localiza_Eq_Transformador_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Eq_Transformador_New, "Localiza")
        Me.Btn_Localiza_Eq_Transformador_New.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(297, 16)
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
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(228, 16)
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
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(274, 16)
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
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(251, 16)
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
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Name = "Btn_Cadastro_Tipo_Motivo_Movimento"
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Motivo_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Motivo_Movimento
        '
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Name = "Btn_Localiza_Tipo_Motivo_Movimento"
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Motivo_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Txt_Sg_Tipo_Fases_Polos_New
        '
        Me.Txt_Sg_Tipo_Fases_Polos_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos_New.Enabled = False
        Me.Txt_Sg_Tipo_Fases_Polos_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos_New.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Sg_Tipo_Fases_Polos_New.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos_New.Name = "Txt_Sg_Tipo_Fases_Polos_New"
        Me.Txt_Sg_Tipo_Fases_Polos_New.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fases_Polos_New.TabIndex = 10
        Me.Txt_Sg_Tipo_Fases_Polos_New.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Fases_Polos_New, "Sigla do tipo de fases e polos")
        '
        'Lbl_Tipo_Fases_Polos_New
        '
        Me.Lbl_Tipo_Fases_Polos_New.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos_New.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Tipo_Fases_Polos_New.Name = "Lbl_Tipo_Fases_Polos_New"
        Me.Lbl_Tipo_Fases_Polos_New.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Tipo_Fases_Polos_New.TabIndex = 8
        Me.Lbl_Tipo_Fases_Polos_New.Text = "Polos:"
        Me.Lbl_Tipo_Fases_Polos_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Fases_Polos_New, "Tipo de fases e polos")
        '
        'Txt_Ds_Tipo_Fases_Polos_New
        '
        Me.Txt_Ds_Tipo_Fases_Polos_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos_New.Enabled = False
        Me.Txt_Ds_Tipo_Fases_Polos_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos_New.Location = New System.Drawing.Point(225, 60)
        Me.Txt_Ds_Tipo_Fases_Polos_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos_New.Name = "Txt_Ds_Tipo_Fases_Polos_New"
        Me.Txt_Ds_Tipo_Fases_Polos_New.Size = New System.Drawing.Size(696, 23)
        Me.Txt_Ds_Tipo_Fases_Polos_New.TabIndex = 11
        Me.Txt_Ds_Tipo_Fases_Polos_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Fases_Polos_New, "Descrição do tipo de fases e polos")
        '
        'Txt_Id_Tipo_Fases_Polos_New
        '
        Me.Txt_Id_Tipo_Fases_Polos_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos_New.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Tipo_Fases_Polos_New.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos_New.Name = "Txt_Id_Tipo_Fases_Polos_New"
        Me.Txt_Id_Tipo_Fases_Polos_New.ReadOnly = True
        Me.Txt_Id_Tipo_Fases_Polos_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos_New.TabIndex = 9
        Me.Txt_Id_Tipo_Fases_Polos_New.TabStop = False
        Me.Txt_Id_Tipo_Fases_Polos_New.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Fases_Polos_New, "Código do tipo de fases e polos")
        '
        'Txt_Sg_Tipo_Transformador_New
        '
        Me.Txt_Sg_Tipo_Transformador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Transformador_New.Enabled = False
        Me.Txt_Sg_Tipo_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Transformador_New.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Tipo_Transformador_New.MaxLength = 2
        Me.Txt_Sg_Tipo_Transformador_New.Name = "Txt_Sg_Tipo_Transformador_New"
        Me.Txt_Sg_Tipo_Transformador_New.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Transformador_New.TabIndex = 6
        Me.Txt_Sg_Tipo_Transformador_New.TabStop = False
        Me.Txt_Sg_Tipo_Transformador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Transformador_New, "Sigla do tipo do transfomador")
        '
        'Lbl_Tipo_Transformador_New
        '
        Me.Lbl_Tipo_Transformador_New.AutoSize = True
        Me.Lbl_Tipo_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Transformador_New.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Tipo_Transformador_New.Name = "Lbl_Tipo_Transformador_New"
        Me.Lbl_Tipo_Transformador_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Transformador_New.TabIndex = 4
        Me.Lbl_Tipo_Transformador_New.Text = "Tipo:"
        Me.Lbl_Tipo_Transformador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Transformador_New, "Tipo do transfomador")
        '
        'Txt_Ds_Tipo_Transformador_New
        '
        Me.Txt_Ds_Tipo_Transformador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Transformador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Transformador_New.Enabled = False
        Me.Txt_Ds_Tipo_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Transformador_New.Location = New System.Drawing.Point(225, 38)
        Me.Txt_Ds_Tipo_Transformador_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Transformador_New.Name = "Txt_Ds_Tipo_Transformador_New"
        Me.Txt_Ds_Tipo_Transformador_New.Size = New System.Drawing.Size(696, 23)
        Me.Txt_Ds_Tipo_Transformador_New.TabIndex = 7
        Me.Txt_Ds_Tipo_Transformador_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Transformador_New, "Deescrição do tipo do transfomador")
        '
        'Txt_Id_Tipo_Transformador_New
        '
        Me.Txt_Id_Tipo_Transformador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Transformador_New.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Tipo_Transformador_New.MaxLength = 20
        Me.Txt_Id_Tipo_Transformador_New.Name = "Txt_Id_Tipo_Transformador_New"
        Me.Txt_Id_Tipo_Transformador_New.ReadOnly = True
        Me.Txt_Id_Tipo_Transformador_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Transformador_New.TabIndex = 5
        Me.Txt_Id_Tipo_Transformador_New.TabStop = False
        Me.Txt_Id_Tipo_Transformador_New.Text = "0"
        Me.Txt_Id_Tipo_Transformador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Transformador_New, "Código do tipo do transfomador")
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
        Me.Txt_Ds_Material_Almox_New.Size = New System.Drawing.Size(738, 23)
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
        Me.Txt_Ds_Tipo_Potencia_Aparente_New.Size = New System.Drawing.Size(638, 23)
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
        'Txt_Sg_Tipo_Fases_Polos_Old
        '
        Me.Txt_Sg_Tipo_Fases_Polos_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fases_Polos_Old.Enabled = False
        Me.Txt_Sg_Tipo_Fases_Polos_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fases_Polos_Old.Location = New System.Drawing.Point(183, 60)
        Me.Txt_Sg_Tipo_Fases_Polos_Old.MaxLength = 1
        Me.Txt_Sg_Tipo_Fases_Polos_Old.Name = "Txt_Sg_Tipo_Fases_Polos_Old"
        Me.Txt_Sg_Tipo_Fases_Polos_Old.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Fases_Polos_Old.TabIndex = 10
        Me.Txt_Sg_Tipo_Fases_Polos_Old.TabStop = False
        Me.Txt_Sg_Tipo_Fases_Polos_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Fases_Polos_Old, "Sigla do tipo de fases e polos")
        '
        'Lbl_Tipo_Fases_Polos_Old
        '
        Me.Lbl_Tipo_Fases_Polos_Old.AutoSize = True
        Me.Lbl_Tipo_Fases_Polos_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fases_Polos_Old.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_Tipo_Fases_Polos_Old.Name = "Lbl_Tipo_Fases_Polos_Old"
        Me.Lbl_Tipo_Fases_Polos_Old.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Tipo_Fases_Polos_Old.TabIndex = 8
        Me.Lbl_Tipo_Fases_Polos_Old.Text = "Polos:"
        Me.Lbl_Tipo_Fases_Polos_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Fases_Polos_Old, "Tipo de fases e polos")
        '
        'Txt_Ds_Tipo_Fases_Polos_Old
        '
        Me.Txt_Ds_Tipo_Fases_Polos_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fases_Polos_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fases_Polos_Old.Enabled = False
        Me.Txt_Ds_Tipo_Fases_Polos_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fases_Polos_Old.Location = New System.Drawing.Point(225, 60)
        Me.Txt_Ds_Tipo_Fases_Polos_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Fases_Polos_Old.Name = "Txt_Ds_Tipo_Fases_Polos_Old"
        Me.Txt_Ds_Tipo_Fases_Polos_Old.Size = New System.Drawing.Size(696, 23)
        Me.Txt_Ds_Tipo_Fases_Polos_Old.TabIndex = 11
        Me.Txt_Ds_Tipo_Fases_Polos_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Fases_Polos_Old, "Descrição do tipo de fases e polos")
        '
        'Txt_Id_Tipo_Fases_Polos_Old
        '
        Me.Txt_Id_Tipo_Fases_Polos_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fases_Polos_Old.Location = New System.Drawing.Point(54, 60)
        Me.Txt_Id_Tipo_Fases_Polos_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Fases_Polos_Old.Name = "Txt_Id_Tipo_Fases_Polos_Old"
        Me.Txt_Id_Tipo_Fases_Polos_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Fases_Polos_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fases_Polos_Old.TabIndex = 9
        Me.Txt_Id_Tipo_Fases_Polos_Old.TabStop = False
        Me.Txt_Id_Tipo_Fases_Polos_Old.Text = "0"
        Me.Txt_Id_Tipo_Fases_Polos_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Fases_Polos_Old, "Código do tipo de fases e polos")
        '
        'Txt_Sg_Tipo_Transformador_Old
        '
        Me.Txt_Sg_Tipo_Transformador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Transformador_Old.Enabled = False
        Me.Txt_Sg_Tipo_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Transformador_Old.Location = New System.Drawing.Point(183, 38)
        Me.Txt_Sg_Tipo_Transformador_Old.MaxLength = 2
        Me.Txt_Sg_Tipo_Transformador_Old.Name = "Txt_Sg_Tipo_Transformador_Old"
        Me.Txt_Sg_Tipo_Transformador_Old.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Transformador_Old.TabIndex = 6
        Me.Txt_Sg_Tipo_Transformador_Old.TabStop = False
        Me.Txt_Sg_Tipo_Transformador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Transformador_Old, "Sigla do tipo do transfomador")
        '
        'Lbl_Tipo_Transformador_Old
        '
        Me.Lbl_Tipo_Transformador_Old.AutoSize = True
        Me.Lbl_Tipo_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Transformador_Old.Location = New System.Drawing.Point(6, 42)
        Me.Lbl_Tipo_Transformador_Old.Name = "Lbl_Tipo_Transformador_Old"
        Me.Lbl_Tipo_Transformador_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Transformador_Old.TabIndex = 4
        Me.Lbl_Tipo_Transformador_Old.Text = "Tipo:"
        Me.Lbl_Tipo_Transformador_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Transformador_Old, "Tipo do transfomador")
        '
        'Txt_Ds_Tipo_Transformador_Old
        '
        Me.Txt_Ds_Tipo_Transformador_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Transformador_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Transformador_Old.Enabled = False
        Me.Txt_Ds_Tipo_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Transformador_Old.Location = New System.Drawing.Point(225, 38)
        Me.Txt_Ds_Tipo_Transformador_Old.MaxLength = 255
        Me.Txt_Ds_Tipo_Transformador_Old.Name = "Txt_Ds_Tipo_Transformador_Old"
        Me.Txt_Ds_Tipo_Transformador_Old.Size = New System.Drawing.Size(696, 23)
        Me.Txt_Ds_Tipo_Transformador_Old.TabIndex = 7
        Me.Txt_Ds_Tipo_Transformador_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Transformador_Old, "Deescrição do tipo do transfomador")
        '
        'Txt_Id_Tipo_Transformador_Old
        '
        Me.Txt_Id_Tipo_Transformador_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Transformador_Old.Location = New System.Drawing.Point(54, 38)
        Me.Txt_Id_Tipo_Transformador_Old.MaxLength = 20
        Me.Txt_Id_Tipo_Transformador_Old.Name = "Txt_Id_Tipo_Transformador_Old"
        Me.Txt_Id_Tipo_Transformador_Old.ReadOnly = True
        Me.Txt_Id_Tipo_Transformador_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Transformador_Old.TabIndex = 5
        Me.Txt_Id_Tipo_Transformador_Old.TabStop = False
        Me.Txt_Id_Tipo_Transformador_Old.Text = "0"
        Me.Txt_Id_Tipo_Transformador_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Transformador_Old, "Código do tipo do transfomador")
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
        Me.Txt_Ds_Material_Almox_Old.Size = New System.Drawing.Size(738, 23)
        Me.Txt_Ds_Material_Almox_Old.TabIndex = 14
        Me.Txt_Ds_Material_Almox_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Material_Almox_Old, "Descrição do material no almoxarifado")
        '
        'Txt_Id_Material_Almox_Old
        '
        Me.Txt_Id_Material_Almox_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Old.Location = New System.Drawing.Point(54, 82)
        Me.Txt_Id_Material_Almox_Old.MaxLength = 20
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
