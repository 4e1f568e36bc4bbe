Partial Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Cadastro_Ponto_Notavel_New = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Ponto_Notavel_New = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Ponto_Notavel_Old = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Ponto_Notavel_Retirar = New System.Windows.Forms.Button()
        Me.Btn_Remove_Ponto_Notavel_Retirar = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Ponto_Notavel_Instalar = New System.Windows.Forms.Button()
        Me.Btn_Remove_Ponto_Notavel_Instalar = New System.Windows.Forms.Button()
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
        Me.Gbx_Ponto_Notavel_Retirar = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Caracteristica_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Caracteristica_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Ponto_Notavel_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Caracteristica_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Ponto_Notavel_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Tipo_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Ponto_Notavel_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Estrutura_Tipo_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Ponto_Notavel_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Estrutura_Tipo_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Material_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Estrutura_Material_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Retirado_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Estrutura_Material_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Estrutura_Altura_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Estrutura_Altura_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Estrutura_Altura_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Estrutura_Esforco_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Estrutura_Esforco_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Estrutura_Esforco_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Esforco_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Altura_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Ponto_Notavel_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Material_Old = New System.Windows.Forms.Label()
        Me.Lbl_Sg_Ponto_Notavel_Old = New System.Windows.Forms.Label()
        Me.Lbl_Estrutura_Tipo_Old = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Retirada = New System.Windows.Forms.Label()
        Me.Lbl_Caracteristica_Old = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirada = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Ponto_Notavel_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Ponto_Notavel_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Ponto_Notavel_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Ponto_Notavel_Old = New System.Windows.Forms.Label()
        Me.Lbl_Laudo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Gbx_Ponto_Notavel_Instalar = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Caracteristica_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Caracteristica_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Ponto_Notavel_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Caracteristica_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Ponto_Notavel_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Tipo_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Ponto_Notavel_New = New System.Windows.Forms.Label()
        Me.Txt_Sg_Estrutura_Tipo_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Ponto_Notavel_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Estrutura_Tipo_New = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Material_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_New = New System.Windows.Forms.Label()
        Me.Txt_Sg_Estrutura_Material_New = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Retirado_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Estrutura_Material_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Estrutura_Altura_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Estrutura_Altura_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Altura_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Pat_Det_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Esforco_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Estrutura_Esforco_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Estrutura_Esforco_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Esforco_New = New System.Windows.Forms.Label()
        Me.Txt_Sg_Ponto_Notavel_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Altura_New = New System.Windows.Forms.Label()
        Me.Lbl_Sg_Ponto_Notavel_New = New System.Windows.Forms.Label()
        Me.Lbl_Estrutura_Material_New = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Lbl_Estrutura_Tipo_New = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Caracteristica_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Ponto_Notavel_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Ponto_Notavel_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Ponto_Notavel_New = New System.Windows.Forms.Label()
        Me.Lbl_Saida = New System.Windows.Forms.Label()
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Outra_Saida = New System.Windows.Forms.Button()
        Me.Gbx_Tipo_Pnt_Causas = New System.Windows.Forms.GroupBox()
        Me.Chk_Desativa = New System.Windows.Forms.CheckBox()
        Me.Txt_Sg_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Causas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Gbx_Tipo_Pnt_Movimento = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Gbx_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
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
        Me.Tlp_Ponto_Notavel_Instalar = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Ponto_Notavel_Instalar_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Ponto_Notavel_Instalar = New System.Windows.Forms.DataGridView()
        Me.Tlp_Ponto_Notavel_Retirar = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Ponto_Notavel_Retirar_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Ponto_Notavel_Retirar = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Almoxarifado = New System.Windows.Forms.TabPage()
        Me.Tlp_Almoxarifado = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Saida_Almox = New System.Windows.Forms.Panel()
        Me.Tlp_Ponto_Notavel_Saida_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Ponto_Notavel_Saida_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Ponto_Notavel_Saida_Dmv = New System.Windows.Forms.DataGridView()
        Me.Pnl_Saida_Almox_Total = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pnl_Saida_Almox_Dados = New System.Windows.Forms.Panel()
        Me.Txt_Id_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Sub_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Requisicao_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Requisicao_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Data_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Pnl_Laudo_Almox = New System.Windows.Forms.Panel()
        Me.Tlp_Ponto_Notavel_Laudo_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Ponto_Notavel_Laudo_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Laudo_Almox_Dados = New System.Windows.Forms.Panel()
        Me.Txt_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Pnl_Laudo_Almox_Total = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Validacao_Requisicao = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Valida_Total_Instalar = New System.Windows.Forms.DataGridView()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Tlp_Validacao_Laudo = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox()
        Me.Dwg_Valida_Total_Retirar = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Txt_Parecer = New System.Windows.Forms.TextBox()
        Me.Pnl_Margin = New System.Windows.Forms.Panel()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Ponto_Notavel_Retirar.SuspendLayout()
        Me.Gbx_Ponto_Notavel_Instalar.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Causas.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Movimento.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tlp_Ponto_Notavel_Instalar.SuspendLayout()
        Me.Tlp_Ponto_Notavel_Instalar_Action.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Ponto_Notavel_Retirar.SuspendLayout()
        Me.Tlp_Ponto_Notavel_Retirar_Action.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Tlp_Almoxarifado.SuspendLayout()
        Me.Pnl_Saida_Almox.SuspendLayout()
        Me.Tlp_Ponto_Notavel_Saida_Dmv.SuspendLayout()
        Me.Tlp_Ponto_Notavel_Saida_Dmv_Action.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Saida_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Saida_Almox_Total.SuspendLayout()
        Me.Pnl_Saida_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox.SuspendLayout()
        Me.Tlp_Ponto_Notavel_Laudo_Dmv.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Laudo_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Ponto_Notavel_Laudo_Dmv_Action.SuspendLayout()
        Me.Pnl_Laudo_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox_Total.SuspendLayout()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tlp_Validacao_Requisicao.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Validacao_Laudo.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Laudo.SuspendLayout()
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
        'Btn_Cadastro_Ponto_Notavel_New
        '
        Me.Btn_Cadastro_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Ponto_Notavel_New.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Ponto_Notavel_New.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Cadastro_Ponto_Notavel_New.Name = "Btn_Cadastro_Ponto_Notavel_New"
        Me.Btn_Cadastro_Ponto_Notavel_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Ponto_Notavel_New.TabIndex = 3
        Me.Btn_Cadastro_Ponto_Notavel_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Ponto_Notavel_New, "Cadastro")
        Me.Btn_Cadastro_Ponto_Notavel_New.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Ponto_Notavel_New
        '
        Me.Btn_Localiza_Ponto_Notavel_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Ponto_Notavel_New.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Ponto_Notavel_New.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Ponto_Notavel_New.Name = "Btn_Localiza_Ponto_Notavel_New"
        Me.Btn_Localiza_Ponto_Notavel_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Ponto_Notavel_New.TabIndex = 2
        Me.Btn_Localiza_Ponto_Notavel_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Ponto_Notavel_New, "Localiza")
        Me.Btn_Localiza_Ponto_Notavel_New.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Name = "Btn_Reg_Ult_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Causas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Name = "Btn_Reg_Pri_Tipo_Pnt_Causas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Causas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Name = "Btn_Reg_Prox_Tipo_Pnt_Causas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Causas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Causas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Name = "Btn_Reg_Ant_Tipo_Pnt_Causas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Causas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Causas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Name = "Btn_Cadastro_Tipo_Pnt_Causas"
        Me.Btn_Cadastro_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Causas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Causas
        '
        Me.Btn_Localiza_Tipo_Pnt_Causas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Causas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Causas.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Causas.Name = "Btn_Localiza_Tipo_Pnt_Causas"
        Me.Btn_Localiza_Tipo_Pnt_Causas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Causas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Causas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Causas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ult_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Name = "Btn_Reg_Pri_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Name = "Btn_Reg_Prox_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ant_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Movimento
        '
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Name = "Btn_Cadastro_Tipo_Pnt_Movimento"
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Movimento
        '
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Name = "Btn_Localiza_Tipo_Pnt_Movimento"
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ult_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Pri_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Prox_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ant_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Name = "Btn_Cadastro_Tipo_Pnt_Mov_Clas"
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Name = "Btn_Localiza_Tipo_Pnt_Mov_Clas"
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Mov_Clas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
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
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(184, 3)
        Me.Btn_Localiza_Outro_Laudo.Name = "Btn_Localiza_Outro_Laudo"
        Me.Btn_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo.TabIndex = 2
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Ponto_Notavel_Old
        '
        Me.Btn_Localiza_Ponto_Notavel_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Ponto_Notavel_Old.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Ponto_Notavel_Old.Location = New System.Drawing.Point(205, 15)
        Me.Btn_Localiza_Ponto_Notavel_Old.Name = "Btn_Localiza_Ponto_Notavel_Old"
        Me.Btn_Localiza_Ponto_Notavel_Old.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Ponto_Notavel_Old.TabIndex = 2
        Me.Btn_Localiza_Ponto_Notavel_Old.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Ponto_Notavel_Old, "Localiza")
        Me.Btn_Localiza_Ponto_Notavel_Old.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ponto_Notavel_Retirar
        '
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.AutoSize = True
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.Name = "Btn_Adiciona_Ponto_Notavel_Retirar"
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.TabIndex = 0
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ponto_Notavel_Retirar, "Adicionar")
        Me.Btn_Adiciona_Ponto_Notavel_Retirar.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ponto_Notavel_Retirar
        '
        Me.Btn_Remove_Ponto_Notavel_Retirar.AutoSize = True
        Me.Btn_Remove_Ponto_Notavel_Retirar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ponto_Notavel_Retirar.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ponto_Notavel_Retirar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ponto_Notavel_Retirar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ponto_Notavel_Retirar.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ponto_Notavel_Retirar.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ponto_Notavel_Retirar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ponto_Notavel_Retirar.Name = "Btn_Remove_Ponto_Notavel_Retirar"
        Me.Btn_Remove_Ponto_Notavel_Retirar.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ponto_Notavel_Retirar.TabIndex = 1
        Me.Btn_Remove_Ponto_Notavel_Retirar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ponto_Notavel_Retirar, "Adicionar")
        Me.Btn_Remove_Ponto_Notavel_Retirar.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ponto_Notavel_Laudo_Dmv
        '
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.AutoSize = True
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Name = "Btn_Adiciona_Ponto_Notavel_Laudo_Dmv"
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv, "Adicionar")
        Me.Btn_Adiciona_Ponto_Notavel_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ponto_Notavel_Laudo_Dmv
        '
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.AutoSize = True
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.Name = "Btn_Remove_Ponto_Notavel_Laudo_Dmv"
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.TabIndex = 1
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv, "Adicionar")
        Me.Btn_Remove_Ponto_Notavel_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ponto_Notavel_Saida_Dmv
        '
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.AutoSize = True
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Name = "Btn_Adiciona_Ponto_Notavel_Saida_Dmv"
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv, "Adicionar")
        Me.Btn_Adiciona_Ponto_Notavel_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ponto_Notavel_Saida_Dmv
        '
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.AutoSize = True
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.Name = "Btn_Remove_Ponto_Notavel_Saida_Dmv"
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.TabIndex = 1
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ponto_Notavel_Saida_Dmv, "Adicionar")
        Me.Btn_Remove_Ponto_Notavel_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ponto_Notavel_Instalar
        '
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.AutoSize = True
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.Name = "Btn_Adiciona_Ponto_Notavel_Instalar"
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.TabIndex = 0
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ponto_Notavel_Instalar, "Adicionar")
        Me.Btn_Adiciona_Ponto_Notavel_Instalar.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ponto_Notavel_Instalar
        '
        Me.Btn_Remove_Ponto_Notavel_Instalar.AutoSize = True
        Me.Btn_Remove_Ponto_Notavel_Instalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ponto_Notavel_Instalar.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ponto_Notavel_Instalar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ponto_Notavel_Instalar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ponto_Notavel_Instalar.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ponto_Notavel_Instalar.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ponto_Notavel_Instalar.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ponto_Notavel_Instalar.Name = "Btn_Remove_Ponto_Notavel_Instalar"
        Me.Btn_Remove_Ponto_Notavel_Instalar.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ponto_Notavel_Instalar.TabIndex = 1
        Me.Btn_Remove_Ponto_Notavel_Instalar.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ponto_Notavel_Instalar, "Adicionar")
        Me.Btn_Remove_Ponto_Notavel_Instalar.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(954, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta

        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
    End Sub

End Class
