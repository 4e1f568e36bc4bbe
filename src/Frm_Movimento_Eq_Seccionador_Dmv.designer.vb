Partial Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Seccionador_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_New = New System.Windows.Forms.Label()
        Me.Gbx_Eq_Seccionador_New = New System.Windows.Forms.GroupBox()
        Me.Txt_Ds_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Corrente_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrente_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Corrente_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Corrente_New = New System.Windows.Forms.TextBox()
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
        Me.Gbx_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.GroupBox()
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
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
        Me.Tcl_Instalacao = New System.Windows.Forms.TabControl()
        Me.Tcl_Instalacao_Tpg_Un_Seccionador = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Lbl_Ds_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_In_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Tcl_Instalacao_Tpg_Un_Transformador = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Un_Transformador = New System.Windows.Forms.Label()
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_In_Un_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Transformador = New System.Windows.Forms.Label()
        Me.Tcl_Instalacao_Tpg_Un_Regulador = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Un_Regulador = New System.Windows.Forms.Label()
        Me.Txt_In_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_In_Un_Regulador = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Regulador = New System.Windows.Forms.Label()
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Un_Compensador_Reativo = New System.Windows.Forms.Label()
        Me.Txt_In_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Lbl_In_Un_Compensador_Reativo = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Un_Compensador_Reativo = New System.Windows.Forms.Label()
        Me.Gbx_Tipo_Pnt_Movimento = New System.Windows.Forms.GroupBox()
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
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
        Me.Gbx_Eq_Seccionador_Retirar = New System.Windows.Forms.GroupBox()
        Me.Txt_Dt_Instalacao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Proprietario_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Posicao_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Posicao_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_Eq_Seccionador_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Posicao_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Eq_Seccionador_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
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
        Me.Txt_Ds_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Seccionador_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Seccionador_Old = New System.Windows.Forms.Label()
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Eq_Seccionador_Old = New System.Windows.Forms.Button()
        Me.Gbx_Tipo_Pnt_Causas = New System.Windows.Forms.GroupBox()
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Causas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Gbx_Eq_Seccionador_Instalar = New System.Windows.Forms.GroupBox()
        Me.Txt_Dt_Instalacao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_New = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_New = New System.Windows.Forms.Label()
        Me.Txt_Sg_Situacao_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Proprietario_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Posicao_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Posicao_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_Eq_Seccionador_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Posicao_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Eq_Seccionador_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Txt_Nr_Serie_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Serie_New = New System.Windows.Forms.Label()
        Me.Lbl_Saida = New System.Windows.Forms.Label()
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Seccionador_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Seccionador_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Seccionador_New = New System.Windows.Forms.Label()
        Me.Btn_Cadastro_Eq_Seccionador_New = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Eq_Seccionador_New = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outra_Saida = New System.Windows.Forms.Button()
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
        Me.Gbx_Eq_Seccionador_Old = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Seccionador_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Seccionador_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Corrente_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrente_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Corrente_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Corrente_Old = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Gbx_Laudo = New System.Windows.Forms.GroupBox()
        Me.Txt_Parecer = New System.Windows.Forms.TextBox()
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
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton()
        Me.Txt_Status_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Status_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Gbx_Eq_Seccionador_New.SuspendLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Saida_Almox.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.SuspendLayout()
        Me.Tcl_Instalacao.SuspendLayout()
        Me.Tcl_Instalacao_Tpg_Un_Seccionador.SuspendLayout()
        Me.Tcl_Instalacao_Tpg_Un_Transformador.SuspendLayout()
        Me.Tcl_Instalacao_Tpg_Un_Regulador.SuspendLayout()
        Me.Tcl_Instalacao_Tpg_Un_Compensador_Reativo.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Movimento.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Gbx_Eq_Seccionador_Retirar.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Causas.SuspendLayout()
        Me.Gbx_Eq_Seccionador_Instalar.SuspendLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Gbx_Laudo_Almox.SuspendLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Eq_Seccionador_Old.SuspendLayout()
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
        'Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New
        '
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.Enabled = False
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.Location = New System.Drawing.Point(185, 64)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.MaxLength = 5
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.Name = "Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New"
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.TabIndex = 10
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.TabStop = False
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New, "Sigla do tipo de capacidade do elo fusível")
        '
        'Lbl_Tipo_Capacidade_Elo_Fusivel_New
        '
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.AutoSize = True
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.Location = New System.Drawing.Point(6, 68)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.Name = "Lbl_Tipo_Capacidade_Elo_Fusivel_New"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.Size = New System.Drawing.Size(39, 15)
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.TabIndex = 8
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.Text = "C.E.F.:"
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New, "Capacidade do Elo Fusível")
        '
        'Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New
        '
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.Enabled = False
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.Location = New System.Drawing.Point(247, 64)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.Name = "Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New"
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.Size = New System.Drawing.Size(674, 23)
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.TabIndex = 11
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New, "Descrição do tipo de capacidade do elo fusível")
        '
        'Txt_Id_Tipo_Capacidade_Elo_Fusivel_New
        '
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.Location = New System.Drawing.Point(54, 64)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.MaxLength = 20
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.Name = "Txt_Id_Tipo_Capacidade_Elo_Fusivel_New"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.ReadOnly = True
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.TabIndex = 9
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.TabStop = False
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.Text = "0"
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New, "Código do tipo de capacidade do elo fusível")
        '
        'Txt_Sg_Tipo_Eq_Seccionador_New
        '
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.Enabled = False
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.Location = New System.Drawing.Point(185, 40)
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.MaxLength = 2
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.Name = "Txt_Sg_Tipo_Eq_Seccionador_New"
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.Size = New System.Drawing.Size(43, 23)
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.TabIndex = 6
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.TabStop = False
        Me.Txt_Sg_Tipo_Eq_Seccionador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Sg_Tipo_Eq_Seccionador_New, "Sigla do tipo de equipamento seccionador")
        '
        'Lbl_Tipo_Eq_Seccionador_New
        '
        Me.Lbl_Tipo_Eq_Seccionador_New.AutoSize = True
        Me.Lbl_Tipo_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Eq_Seccionador_New.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Tipo_Eq_Seccionador_New.Name = "Lbl_Tipo_Eq_Seccionador_New"
        Me.Lbl_Tipo_Eq_Seccionador_New.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Eq_Seccionador_New.TabIndex = 4
        Me.Lbl_Tipo_Eq_Seccionador_New.Text = "Tipo:"
        Me.Lbl_Tipo_Eq_Seccionador_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Eq_Seccionador_New, "Tipo do equipamento seccionador")
        '
        'Txt_Ds_Tipo_Eq_Seccionador_New
        '
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.Enabled = False
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.Location = New System.Drawing.Point(229, 40)
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.Name = "Txt_Ds_Tipo_Eq_Seccionador_New"
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.Size = New System.Drawing.Size(692, 23)
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.TabIndex = 7
        Me.Txt_Ds_Tipo_Eq_Seccionador_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Eq_Seccionador_New, "Descrição do tipo do equipamento seccionador")
        '
        'Txt_Id_Tipo_Eq_Seccionador_New
        '
        Me.Txt_Id_Tipo_Eq_Seccionador_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Eq_Seccionador_New.Location = New System.Drawing.Point(54, 40)
        Me.Txt_Id_Tipo_Eq_Seccionador_New.MaxLength = 20
        Me.Txt_Id_Tipo_Eq_Seccionador_New.Name = "Txt_Id_Tipo_Eq_Seccionador_New"
        Me.Txt_Id_Tipo_Eq_Seccionador_New.ReadOnly = True
        Me.Txt_Id_Tipo_Eq_Seccionador_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Eq_Seccionador_New.TabIndex = 5
        Me.Txt_Id_Tipo_Eq_Seccionador_New.TabStop = False
        Me.Txt_Id_Tipo_Eq_Seccionador_New.Text = "0"
        Me.Txt_Id_Tipo_Eq_Seccionador_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Eq_Seccionador_New, "Código do tipo de equipamento seccionador")
        '
        'Lbl_Material_Almox_New
        '
        Me.Lbl_Material_Almox_New.AutoSize = True
        Me.Lbl_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_New.Location = New System.Drawing.Point(6, 92)
        Me.Lbl_Material_Almox_New.Name = "Lbl_Material_Almox_New"
        Me.Lbl_Material_Almox_New.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Material_Almox_New.TabIndex = 12
        Me.Lbl_Material_Almox_New.Text = "Mat.:"
        Me.Lbl_Material_Almox_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Material_Almox_New, "Material no almoxarifado")
        '
        'Gbx_Eq_Seccionador_New
        '
        Me.Gbx_Eq_Seccionador_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Lbl_Tipo_Capacidade_Elo_Fusivel_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Sg_Tipo_Eq_Seccionador_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Lbl_Tipo_Eq_Seccionador_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Ds_Tipo_Eq_Seccionador_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Id_Tipo_Eq_Seccionador_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Lbl_Material_Almox_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Ds_Material_Almox_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Id_Material_Almox_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Vl_Tipo_Corrente_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Lbl_Tipo_Corrente_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Ds_Tipo_Corrente_New)
        Me.Gbx_Eq_Seccionador_New.Controls.Add(Me.Txt_Id_Tipo_Corrente_New)
        Me.Gbx_Eq_Seccionador_New.Location = New System.Drawing.Point(6, 281)
        Me.Gbx_Eq_Seccionador_New.Name = "Gbx_Eq_Seccionador_New"
        Me.Gbx_Eq_Seccionador_New.Size = New System.Drawing.Size(928, 116)
        Me.Gbx_Eq_Seccionador_New.TabIndex = 2
        Me.Gbx_Eq_Seccionador_New.TabStop = False
        Me.Gbx_Eq_Seccionador_New.Text = "Equipamento Seccionador - Instalar"
        '
        'Txt_Ds_Material_Almox_New
        '
        Me.Txt_Ds_Material_Almox_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_New.Enabled = False
        Me.Txt_Ds_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_New.Location = New System.Drawing.Point(185, 88)
        Me.Txt_Ds_Material_Almox_New.MaxLength = 255
        Me.Txt_Ds_Material_Almox_New.Name = "Txt_Ds_Material_Almox_New"
        Me.Txt_Ds_Material_Almox_New.Size = New System.Drawing.Size(736, 23)
        Me.Txt_Ds_Material_Almox_New.TabIndex = 14
        Me.Txt_Ds_Material_Almox_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Material_Almox_New, "Descrição do material no almoxarifado")
        '
        'Txt_Id_Material_Almox_New
        '
        Me.Txt_Id_Material_Almox_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_New.Location = New System.Drawing.Point(54, 88)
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
        'Txt_Vl_Tipo_Corrente_New
        '
        Me.Txt_Vl_Tipo_Corrente_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Vl_Tipo_Corrente_New.Enabled = False
        Me.Txt_Vl_Tipo_Corrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Tipo_Corrente_New.Location = New System.Drawing.Point(185, 16)
        Me.Txt_Vl_Tipo_Corrente_New.MaxLength = 18
        Me.Txt_Vl_Tipo_Corrente_New.Name = "Txt_Vl_Tipo_Corrente_New"
        Me.Txt_Vl_Tipo_Corrente_New.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Vl_Tipo_Corrente_New.TabIndex = 2
        Me.Txt_Vl_Tipo_Corrente_New.TabStop = False
        Me.Txt_Vl_Tipo_Corrente_New.Text = "0,00"
        Me.Txt_Vl_Tipo_Corrente_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Tipo_Corrente_New, "Valor  do tipo de corrente nominal (A)")
        '
        'Lbl_Tipo_Corrente_New
        '
        Me.Lbl_Tipo_Corrente_New.AutoSize = True
        Me.Lbl_Tipo_Corrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Corrente_New.Location = New System.Drawing.Point(6, 20)
        Me.Lbl_Tipo_Corrente_New.Name = "Lbl_Tipo_Corrente_New"
        Me.Lbl_Tipo_Corrente_New.Size = New System.Drawing.Size(41, 15)
        Me.Lbl_Tipo_Corrente_New.TabIndex = 0
        Me.Lbl_Tipo_Corrente_New.Text = "C.N.A:"
        Me.Lbl_Tipo_Corrente_New.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Ttp_TextoAjuda.SetToolTip(Me.Lbl_Tipo_Corrente_New, "Corrente Nominal (A)")
        '
        'Txt_Ds_Tipo_Corrente_New
        '
        Me.Txt_Ds_Tipo_Corrente_New.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Corrente_New.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Corrente_New.Enabled = False
        Me.Txt_Ds_Tipo_Corrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Corrente_New.Location = New System.Drawing.Point(287, 16)
        Me.Txt_Ds_Tipo_Corrente_New.MaxLength = 255
        Me.Txt_Ds_Tipo_Corrente_New.Name = "Txt_Ds_Tipo_Corrente_New"
        Me.Txt_Ds_Tipo_Corrente_New.Size = New System.Drawing.Size(634, 23)
        Me.Txt_Ds_Tipo_Corrente_New.TabIndex = 3
        Me.Txt_Ds_Tipo_Corrente_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Ds_Tipo_Corrente_New, "Descrição  do tipo de corrente nominal (A)")
        '
        'Txt_Id_Tipo_Corrente_New
        '
        Me.Txt_Id_Tipo_Corrente_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Corrente_New.Location = New System.Drawing.Point(54, 16)
        Me.Txt_Id_Tipo_Corrente_New.MaxLength = 20
        Me.Txt_Id_Tipo_Corrente_New.Name = "Txt_Id_Tipo_Corrente_New"
        Me.Txt_Id_Tipo_Corrente_New.ReadOnly = True
        Me.Txt_Id_Tipo_Corrente_New.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Corrente_New.TabIndex = 1
        Me.Txt_Id_Tipo_Corrente_New.TabStop = False
        Me.Txt_Id_Tipo_Corrente_New.Text = "0"
        Me.Txt_Id_Tipo_Corrente_New.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Id_Tipo_Corrente_New, "Código do tipo de corrente nominal (A)")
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
        Me.Dwg_Saida_Det_Almox.Size = New System.Drawing.Size(913, 101)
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
        Me.Gbx_Saida_Almox.Location = New System.Drawing.Point(6, 403)
        Me.Gbx_Saida_Almox.Name = "Gbx_Saida_Almox"
        Me.Gbx_Saida_Almox.Size = New System.Drawing.Size(928, 152)
        Me.Gbx_Saida_Almox.TabIndex = 3
        Me.Gbx_Saida_Almox.TabStop = False
        Me.Gbx_Saida_Almox.Text = "Requisição"
        '
        'Txt_Id_Ordem_Saida_Almox
        '
        Me.Txt_Id_Ordem_Saida_Almox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Id_Ordem_Saida_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Ordem_Saida_Almox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt_Id_Ordem_Saida_Almox.Location = New System.Drawing.Point(895, 16)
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
        Me.Tcl_Dados_Tpg_Principal.AutoScroll = True
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Mov_Clas)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Tcl_Instalacao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Eq_Seccionador_Retirar)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Pnt_Causas)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
