Partial Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Localiza_Tipo_Motivo_Movimento = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Ramal_Ligacao = New System.Windows.Forms.Button
        Me.Btn_Localiza_Ramal_Ligacao = New System.Windows.Forms.Button
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo = New System.Windows.Forms.Button
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida = New System.Windows.Forms.Button
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.Button
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.Button
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox = New System.Windows.Forms.Button
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo = New System.Windows.Forms.Button
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.Button
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.Button
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel
        Me.Tcl_Dados = New System.Windows.Forms.TabControl
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage
        Me.Gbx_Tipo_Motivo_Movimento = New System.Windows.Forms.GroupBox
        Me.Lbl_Observacao = New System.Windows.Forms.Label
        Me.Txt_Observacao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Unc_Movimento = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox
        Me.Txt_Id_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox
        Me.Lbl_Pat_Det_New = New System.Windows.Forms.Label
        Me.Txt_Id_Pat_Det_New = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox
        Me.Chk_Eq_Medidor = New System.Windows.Forms.CheckBox
        Me.Chk_Ramal_Ligacao = New System.Windows.Forms.CheckBox
        Me.Txt_Class_Comercial_Sub = New System.Windows.Forms.TextBox
        Me.Txt_Sequencia_Sub_Os = New System.Windows.Forms.TextBox
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox
        Me.Gbx_Un_Consumidor = New System.Windows.Forms.GroupBox
        Me.Txt_Conta = New System.Windows.Forms.TextBox
        Me.Txt_Livro = New System.Windows.Forms.TextBox
        Me.Txt_Zona = New System.Windows.Forms.TextBox
        Me.Lbl_Zona = New System.Windows.Forms.Label
        Me.Txt_Sg_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Padrao_Medicao = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox
        Me.Txt_Id_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox
        Me.Lbl_Regiao = New System.Windows.Forms.Label
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Lbl_Dt_Movimento = New System.Windows.Forms.Label
        Me.Lbl_Ds_Un_Consumidor = New System.Windows.Forms.Label
        Me.Txt_Id_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Dtp_Dt_Movimento = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Id_Un_Consumidor = New System.Windows.Forms.Label
        Me.Tcl_Dados_Tpg_Ramal_Ligacao = New System.Windows.Forms.TabPage
        Me.Tcl_Ramal_Ligacao = New System.Windows.Forms.TabControl
        Me.Tcl_Ramal_Ligacao_Tpg_Dados = New System.Windows.Forms.TabPage
        Me.Txt_Ramal_Ligacao_Dt_Instalacao = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Dt_Instalacao = New System.Windows.Forms.Label
        Me.Txt_Ramal_Ligacao_Dt_Retirado = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Dt_Retirado = New System.Windows.Forms.Label
        Me.Chk_Sucata_Ramal_Ligacao = New System.Windows.Forms.CheckBox
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox
        Me.Lbl_Proprietario = New System.Windows.Forms.Label
        Me.Txt_Id_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Txt_Id_Situacao_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Lbl_Qtd_Uc = New System.Windows.Forms.Label
        Me.Txt_Sg_Situacao_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Total_Comprimento = New System.Windows.Forms.Label
        Me.Lbl_Situacao_Ramal_Ligacao = New System.Windows.Forms.Label
        Me.Lbl_Vl_Total_Kg_Fase = New System.Windows.Forms.Label
        Me.Txt_Ds_Situacao_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Total_Kg_Neutro = New System.Windows.Forms.Label
        Me.Lbl_Material_Almox_Fase = New System.Windows.Forms.Label
        Me.Txt_Id_Material_Almox_Fase = New System.Windows.Forms.TextBox
        Me.Lbl_Id_Ramal_Ligacao = New System.Windows.Forms.Label
        Me.Lbl_Material_Almox_Neutro = New System.Windows.Forms.Label
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox
        Me.Lbl_Segmento_Condutor = New System.Windows.Forms.Label
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label
        Me.Lbl_Ds_Ramal_Ligacao = New System.Windows.Forms.Label
        Me.Txt_Qtd_Uc = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox_Neutro = New System.Windows.Forms.TextBox
        Me.Txt_Qt_Fios = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Lbl_Qt_Fios = New System.Windows.Forms.Label
        Me.Txt_Id_Segmento_Condutor = New System.Windows.Forms.TextBox
        Me.Txt_Vl_Total_Kg_Neutro = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Material_Almox_Neutro = New System.Windows.Forms.TextBox
        Me.Lbl_Vl_Comprimento = New System.Windows.Forms.Label
        Me.Txt_Sg_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Txt_Vl_Comprimento = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Material_Almox_Fase = New System.Windows.Forms.TextBox
        Me.Txt_Vl_Total_Kg_Fase = New System.Windows.Forms.TextBox
        Me.Txt_Vl_Total_Comprimento = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Segmento_Condutor = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Segmento_Condutor = New System.Windows.Forms.TextBox
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado = New System.Windows.Forms.TabPage
        Me.Pnl_Ramal_Ligacao_Laudo_Almox = New System.Windows.Forms.Panel
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.TableLayoutPanel
        Me.Dwg_Ramal_Ligacao_Laudo_Dmv = New System.Windows.Forms.DataGridView
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action = New System.Windows.Forms.TableLayoutPanel
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados = New System.Windows.Forms.Panel
        Me.Txt_Ramal_Ligacao_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Laudo = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Id_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Ds_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Data_Laudo_Almox = New System.Windows.Forms.Label
        Me.Txt_Ramal_Ligacao_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.Label
        Me.Txt_Ramal_Ligacao_Data_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total = New System.Windows.Forms.Panel
        Me.Txt_Ramal_Ligacao_Laudo_Total_Quilos = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Laudo_Total_Metros = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Metros = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Laudo_Total_Quilos = New System.Windows.Forms.Label
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado = New System.Windows.Forms.TabPage
        Me.Pnl_Ramal_Ligacao_Saida_Almox = New System.Windows.Forms.Panel
        Me.Tlp_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.TableLayoutPanel
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action = New System.Windows.Forms.TableLayoutPanel
        Me.Dwg_Ramal_Ligacao_Saida_Dmv = New System.Windows.Forms.DataGridView
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total = New System.Windows.Forms.Panel
        Me.Txt_Ramal_Ligacao_Saida_Total_Quilos = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Saida_Total_Metros = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Saida_Total_Metros = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Saida_Total_Quilos = New System.Windows.Forms.Label
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados = New System.Windows.Forms.Panel
        Me.Btn_Ramal_Ligacao_Localiza_Outra_Saida = New System.Windows.Forms.Button
        Me.Txt_Ramal_Ligacao_Id_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Ds_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Saida = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Data_Requisicao_Almox = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Data_Saida_Almox = New System.Windows.Forms.Label
        Me.Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Id_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Txt_Ramal_Ligacao_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Data_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Ramal_Ligacao_Data_Requisicao_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Tcl_Dados_Tpg_Eq_Medidor = New System.Windows.Forms.TabPage
        Me.Tcl_Eq_Medidor = New System.Windows.Forms.TabControl
        Me.Tcl_Eq_Medidor_Tpg_Dados = New System.Windows.Forms.TabPage
        Me.Txt_Eq_Medidor_Dt_Instalacao = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Dt_Instalacao = New System.Windows.Forms.Label
        Me.Txt_Eq_Medidor_Dt_Retirado = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Dt_Retirado = New System.Windows.Forms.Label
        Me.Txt_Id_Situacao_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Situacao_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Lbl_Situacao_Eq_Medidor = New System.Windows.Forms.Label
        Me.Txt_Ds_Situacao_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Chk_Sucata_Eq_Medidor = New System.Windows.Forms.CheckBox
        Me.Lbl_Eq_Medidor_Saida = New System.Windows.Forms.Label
        Me.Txt_Eq_Medidor_Ds_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Id_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Laudo = New System.Windows.Forms.Label
        Me.Txt_Eq_Medidor_Ds_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Id_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox
        Me.Txt_Id_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Txt_Id_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Eq_Medidor = New System.Windows.Forms.Label
        Me.Lbl_Id_Eq_Medidor = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Lbl_Ds_Eq_Medidor = New System.Windows.Forms.Label
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Lbl_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Sg_Eq_Medidor = New System.Windows.Forms.Label
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado = New System.Windows.Forms.TabPage
        Me.Gbx_Eq_Medidor_Laudo_Almox = New System.Windows.Forms.GroupBox
        Me.Dwg_Laudo_Det_Almox = New System.Windows.Forms.DataGridView
        Me.Txt_Eq_Medidor_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Lbl_Eq_Medidor_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Lbl_Eq_Medidor_Ordem_Laudo_Almox = New System.Windows.Forms.Label
        Me.Txt_Eq_Medidor_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.Label
        Me.Txt_Eq_Medidor_Data_Laudo_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Data_Laudo_Almox = New System.Windows.Forms.Label
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado = New System.Windows.Forms.TabPage
        Me.Gbx_Eq_Medidor_Saida_Almox = New System.Windows.Forms.GroupBox
        Me.Dwg_Saida_Det_Almox = New System.Windows.Forms.DataGridView
        Me.Txt_Eq_Medidor_Id_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Lbl_Eq_Medidor_Sub_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Lbl_Eq_Medidor_Ordem_Saida_Almox = New System.Windows.Forms.Label
        Me.Txt_Eq_Medidor_Sub_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Ordem_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Eq_Medidor_Data_Saida_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Data_Saida_Almox = New System.Windows.Forms.Label
        Me.Txt_Eq_Medidor_Data_Requisicao_Almox = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor_Data_Requisicao_Almox = New System.Windows.Forms.Label
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel
        Me.Tlp_Validacao_Requisicao = New System.Windows.Forms.TableLayoutPanel
        Me.Dwg_Valida_Total_Instalar = New System.Windows.Forms.DataGridView
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox
        Me.Tlp_Validacao_Laudo = New System.Windows.Forms.TableLayoutPanel
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox
        Me.Dwg_Valida_Total_Retirar = New System.Windows.Forms.DataGridView
        Me.Txt_Id_Situacao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Lbl_Posicao_Un_Consumidor = New System.Windows.Forms.Label
        Me.Txt_Id_Posicao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Posicao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Posicao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Lbl_Situacao_Un_Consumidor = New System.Windows.Forms.Label
        Me.Txt_Sg_Situacao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Situacao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Dt_Conexao = New System.Windows.Forms.TextBox
        Me.Lbl_Dt_Conexao = New System.Windows.Forms.Label
        Me.Txt_Dt_Desligamento = New System.Windows.Forms.TextBox
        Me.Lbl_Dt_Desligamento = New System.Windows.Forms.Label
        Me.Txt_Dt_Desativacao = New System.Windows.Forms.TextBox
        Me.Lbl_Dt_Desativacao = New System.Windows.Forms.Label
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Gbx_Tipo_Motivo_Movimento.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Gbx_Un_Consumidor.SuspendLayout()
        Me.Tcl_Dados_Tpg_Ramal_Ligacao.SuspendLayout()
        Me.Tcl_Ramal_Ligacao.SuspendLayout()
        Me.Tcl_Ramal_Ligacao_Tpg_Dados.SuspendLayout()
        Me.Tcl_Ramal_Ligacao_Tpg_Laudo_Almoxarifado.SuspendLayout()
        Me.Pnl_Ramal_Ligacao_Laudo_Almox.SuspendLayout()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv.SuspendLayout()
        CType(Me.Dwg_Ramal_Ligacao_Laudo_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Ramal_Ligacao_Laudo_Dmv_Action.SuspendLayout()
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Dados.SuspendLayout()
        Me.Pnl_Ramal_Ligacao_Laudo_Almox_Total.SuspendLayout()
        Me.Tcl_Ramal_Ligacao_Tpg_Saida_Almoxarifado.SuspendLayout()
        Me.Pnl_Ramal_Ligacao_Saida_Almox.SuspendLayout()
        Me.Tlp_Ramal_Ligacao_Saida_Dmv.SuspendLayout()
        Me.Tlp_Ramal_Ligacao_Saida_Dmv_Action.SuspendLayout()
        CType(Me.Dwg_Ramal_Ligacao_Saida_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Total.SuspendLayout()
        Me.Pnl_Ramal_Ligacao_Saida_Almox_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Eq_Medidor.SuspendLayout()
        Me.Tcl_Eq_Medidor.SuspendLayout()
        Me.Tcl_Eq_Medidor_Tpg_Dados.SuspendLayout()
        Me.Tcl_Eq_Medidor_Tpg_Laudo_Almoxarifado.SuspendLayout()
        Me.Gbx_Eq_Medidor_Laudo_Almox.SuspendLayout()
        CType(Me.Dwg_Laudo_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Eq_Medidor_Tpg_Saida_Almoxarifado.SuspendLayout()
        Me.Gbx_Eq_Medidor_Saida_Almox.SuspendLayout()
        CType(Me.Dwg_Saida_Det_Almox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tlp_Validacao_Requisicao.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Validacao_Laudo.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Btn_Cadastro_Ramal_Ligacao
        '
        Me.Btn_Cadastro_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Ramal_Ligacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Ramal_Ligacao.Location = New System.Drawing.Point(238, 4)
        Me.Btn_Cadastro_Ramal_Ligacao.Name = "Btn_Cadastro_Ramal_Ligacao"
        Me.Btn_Cadastro_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Ramal_Ligacao.TabIndex = 3
        Me.Btn_Cadastro_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Ramal_Ligacao, "Cadastro")
        Me.Btn_Cadastro_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Ramal_Ligacao
        '
        Me.Btn_Localiza_Ramal_Ligacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Ramal_Ligacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Ramal_Ligacao.Location = New System.Drawing.Point(209, 4)
        Me.Btn_Localiza_Ramal_Ligacao.Name = "Btn_Localiza_Ramal_Ligacao"
        Me.Btn_Localiza_Ramal_Ligacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Ramal_Ligacao.TabIndex = 2
        Me.Btn_Localiza_Ramal_Ligacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Ramal_Ligacao, "Localiza")
        Me.Btn_Localiza_Ramal_Ligacao.UseVisualStyleBackColor = True
        '
        'Btn_Eq_Medidor_Localiza_Outro_Laudo
        '
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.Location = New System.Drawing.Point(209, 207)
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.Name = "Btn_Eq_Medidor_Localiza_Outro_Laudo"
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.TabIndex = 31
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Eq_Medidor_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Eq_Medidor_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Btn_Eq_Medidor_Localiza_Outra_Saida
        '
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.Image = My.Resources.Resources._22
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.Location = New System.Drawing.Point(209, 236)
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.Name = "Btn_Eq_Medidor_Localiza_Outra_Saida"
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.TabIndex = 35
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Eq_Medidor_Localiza_Outra_Saida, "Localiza Outro Laudo")
        Me.Btn_Eq_Medidor_Localiza_Outra_Saida.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.AutoSize = True
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Name = "Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv"
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv, "Adicionar")
        Me.Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ramal_Ligacao_Laudo_Dmv
        '
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.AutoSize = True
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Name = "Btn_Remove_Ramal_Ligacao_Laudo_Dmv"
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.TabIndex = 1
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv, "Adicionar")
        Me.Btn_Remove_Ramal_Ligacao_Laudo_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Ramal_Ligacao_Localiza_Laudo_Almox
        '
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.Location = New System.Drawing.Point(209, 3)
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.Name = "Btn_Ramal_Ligacao_Localiza_Laudo_Almox"
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.TabIndex = 3
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox, "Localiza")
        Me.Btn_Ramal_Ligacao_Localiza_Laudo_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Ramal_Ligacao_Localiza_Outro_Laudo
        '
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Name = "Btn_Ramal_Ligacao_Localiza_Outro_Laudo"
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.TabIndex = 2
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Ramal_Ligacao_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Btn_Adiciona_Ramal_Ligacao_Saida_Dmv
        '
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.AutoSize = True
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Image = My.Resources.Resources.add
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Name = "Btn_Adiciona_Ramal_Ligacao_Saida_Dmv"
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(41, 49)
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.TabIndex = 0
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv, "Adicionar")
        Me.Btn_Adiciona_Ramal_Ligacao_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Remove_Ramal_Ligacao_Saida_Dmv
        '
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.AutoSize = True
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.FlatAppearance.BorderSize = 0
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Image = My.Resources.Resources.remove
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Location = New System.Drawing.Point(0, 49)
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Name = "Btn_Remove_Ramal_Ligacao_Saida_Dmv"
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.Size = New System.Drawing.Size(41, 50)
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.TabIndex = 1
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv, "Adicionar")
        Me.Btn_Remove_Ramal_Ligacao_Saida_Dmv.UseVisualStyleBackColor = True
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Fechar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(956, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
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
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 503)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(956, 22)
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
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Ramal_Ligacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Eq_Medidor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Validacao)
        Me.Tcl_Dados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tcl_Dados.Location = New System.Drawing.Point(0, 54)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(956, 449)
        Me.Tcl_Dados.TabIndex = 1
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Tipo_Motivo_Movimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Pat)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Os_Comercial)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Gbx_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Tpg_Principal.Name = "Tcl_Dados_Tpg_Principal"
        Me.Tcl_Dados_Tpg_Principal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Tpg_Principal.Size = New System.Drawing.Size(948, 421)
        Me.Tcl_Dados_Tpg_Principal.TabIndex = 0
        Me.Tcl_Dados_Tpg_Principal.Text = "Dados"
        '
        'Gbx_Tipo_Motivo_Movimento
        '
        Me.Gbx_Tipo_Motivo_Movimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Lbl_Observacao)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Observacao)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Cadastro_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Sg_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Lbl_Tipo_Unc_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Ds_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Btn_Localiza_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Controls.Add(Me.Txt_Id_Tipo_Motivo_Movimento)
        Me.Gbx_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(6, 314)
        Me.Gbx_Tipo_Motivo_Movimento.Name = "Gbx_Tipo_Motivo_Movimento"
        Me.Gbx_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(936, 103)
        Me.Gbx_Tipo_Motivo_Movimento.TabIndex = 3
        Me.Gbx_Tipo_Motivo_Movimento.TabStop = False
        Me.Gbx_Tipo_Motivo_Movimento.Text = "Motivo"
        '
        'Lbl_Observacao
        '
        Me.Lbl_Observacao.AutoSize = True
        Me.Lbl_Observacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Observacao.Location = New System.Drawing.Point(13, 45)
        Me.Lbl_Observacao.Name = "Lbl_Observacao"
        Me.Lbl_Observacao.Size = New System.Drawing.Size(34, 15)
        Me.Lbl_Observacao.TabIndex = 10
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
        Me.Txt_Observacao.Size = New System.Drawing.Size(878, 56)
        Me.Txt_Observacao.TabIndex = 11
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
        'Lbl_Tipo_Unc_Movimento
        '
        Me.Lbl_Tipo_Unc_Movimento.AutoSize = True
        Me.Lbl_Tipo_Unc_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Unc_Movimento.Location = New System.Drawing.Point(13, 20)
        Me.Lbl_Tipo_Unc_Movimento.Name = "Lbl_Tipo_Unc_Movimento"
        Me.Lbl_Tipo_Unc_Movimento.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Tipo_Unc_Movimento.TabIndex = 0
        Me.Lbl_Tipo_Unc_Movimento.Text = "Tipo:"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
