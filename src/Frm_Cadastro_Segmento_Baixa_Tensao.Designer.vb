Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox()
        Me.Lbl_Conjunto_Eletrico = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Alimentador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Jumper_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Label()
        Me.Txt_Id_Condutor_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Condutor_Tpg_Bitola = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Condutor_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Jumper_Segmento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Jumper_Segmento = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Condutor_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Gbx_Dados_Fator_Conversao = New System.Windows.Forms.GroupBox()
        Me.Lbl_Vl_Fator_Conversao_Fase = New System.Windows.Forms.Label()
        Me.Txt_Vl_Fator_Conversao_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Fator_Conversao_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Vl_Fator_Conversao_Fase = New System.Windows.Forms.TextBox()
        Me.Gbx_Dados_Tracao_Projeto = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Tracao_Projeto_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Tracao_Projeto_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tracao_Projeto_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Tracao_Projeto_Fase = New System.Windows.Forms.Label()
        Me.Gbx_Dados_Corrente = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Corrente_Maxima = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Corrente_Maxima = New System.Windows.Forms.Label()
        Me.Txt_Vl_Corrente_Nominal = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Corrente_Nominal = New System.Windows.Forms.Label()
        Me.Gbx_Dados_RN_XN_Neutro = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_XN = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_XN = New System.Windows.Forms.Label()
        Me.Txt_Vl_RN = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_RN = New System.Windows.Forms.Label()
        Me.Gbx_Dados_R1_X1_Positiva = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_X1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_X1 = New System.Windows.Forms.Label()
        Me.Txt_Vl_R1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_R1 = New System.Windows.Forms.Label()
        Me.Gbx_Dados_R0_X0_Zero = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_X0 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_X0 = New System.Windows.Forms.Label()
        Me.Txt_Vl_R0 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_R0 = New System.Windows.Forms.Label()
        Me.Lbl_Material_Almox_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Comprimento = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fios = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fios = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Comprimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Jumper_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_MCPSE = New System.Windows.Forms.TabPage()
        Me.Tlp_Mcpse = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Mcpse_Atributos = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Mcpse_Atributos_Neutro = New System.Windows.Forms.Panel()
        Me.Txt_Tuc_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Tuc_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tuc_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Cm_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Cm_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cm_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A1_Neutro = New System.Windows.Forms.Label()
        Me.Txt_A1_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A1_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A2_Neutro = New System.Windows.Forms.Label()
        Me.Txt_A2_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A6_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A2_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A6_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A3_Neutro = New System.Windows.Forms.Label()
        Me.Lbl_A6_Neutro = New System.Windows.Forms.Label()
        Me.Txt_A3_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A5_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A3_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A5_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A4_Neutro = New System.Windows.Forms.Label()
        Me.Lbl_A5_Neutro = New System.Windows.Forms.Label()
        Me.Txt_A4_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A4_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Fase = New System.Windows.Forms.Label()
        Me.Pnl_Mcpse_Atributos_Fase = New System.Windows.Forms.Panel()
        Me.Txt_Tuc_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Tuc_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tuc_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A1_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A1_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A2_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A2_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A3_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A3_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A4_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A4_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A5_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A5_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A6_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A6_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Cm_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cm_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_A1_Fase = New System.Windows.Forms.Label()
        Me.Lbl_A2_Fase = New System.Windows.Forms.Label()
        Me.Lbl_A3_Fase = New System.Windows.Forms.Label()
        Me.Lbl_A4_Fase = New System.Windows.Forms.Label()
        Me.Lbl_A5_Fase = New System.Windows.Forms.Label()
        Me.Lbl_A6_Fase = New System.Windows.Forms.Label()
        Me.Lbl_Cm_Fase = New System.Windows.Forms.Label()
        Me.Lbl_Neutro = New System.Windows.Forms.Label()
        Me.Pnl_Mcpse = New System.Windows.Forms.Panel()
        Me.Txt_Odi = New System.Windows.Forms.TextBox()
        Me.Lbl_Ti = New System.Windows.Forms.Label()
        Me.Txt_Ti = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Desativado = New System.Windows.Forms.Label()
        Me.Btn_Refresh_Mcpse = New System.Windows.Forms.Button()
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Imobilizacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ti = New System.Windows.Forms.TextBox()
        Me.Lbl_Uar = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Imobilizacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Uar = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Sc = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Uar = New System.Windows.Forms.TextBox()
        Me.Txt_Sc = New System.Windows.Forms.TextBox()
        Me.Lbl_Sc = New System.Windows.Forms.Label()
        Me.Lbl_Odi = New System.Windows.Forms.Label()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Lbl_Texto = New System.Windows.Forms.Label()
        Me.Txt_Texto = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_In_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Alimentador = New System.Windows.Forms.Button()
        Me.Lbl_Segmento_Condutor = New System.Windows.Forms.Label()
        Me.Txt_Sg_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Natureza_Segmento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Natureza_Segmento = New System.Windows.Forms.Label()
        Me.Txt_Id_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Natureza_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Natureza_Segmento = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Condutor = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Condutor_Tpg_Material = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Condutor_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Fase_3 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Fase_2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Fase_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Condutor_Tpg_Isolacao = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Condutor_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Label()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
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
        Me.Tsp_Barra_Opcoes_Tsb_Dividir = New System.Windows.Forms.ToolStripButton()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Retirar_Segmento_Baixa_Tensao_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Segmento_Baixa_Tensao_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Jumper_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Jumper_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Jumper_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Jumper_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Jumper_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Jumper_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Natureza_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Natureza_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Natureza_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Natureza_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Natureza_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Natureza_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_No_Carga = New System.Windows.Forms.Button()
        Me.Btn_No_Fonte = New System.Windows.Forms.Button()
        Me.Btn_Deslocamento = New System.Windows.Forms.Button()
        Me.Tcl_Dados_Tpg_Condutor = New System.Windows.Forms.TabPage()
        Me.Lbl_Ds_Segmento_Condutor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_X3 = New System.Windows.Forms.Label()
        Me.Txt_X3 = New System.Windows.Forms.TextBox()
        Me.Lbl_X2 = New System.Windows.Forms.Label()
        Me.Txt_X2 = New System.Windows.Forms.TextBox()
        Me.Lbl_X1 = New System.Windows.Forms.Label()
        Me.Txt_X1 = New System.Windows.Forms.TextBox()
        Me.Txt_Nr_Barra = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Barra = New System.Windows.Forms.Label()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Txt_Distancia = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Alteracao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Alteracao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Vl_Total_Kg_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Comprimento_Extra = New System.Windows.Forms.Label()
        Me.Txt_Vl_Comprimento_Extra = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Trecho_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Trecho_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Trecho_Segmento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Trecho_Segmento = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado = New System.Windows.Forms.Label()
        Me.Lbl_Nivel = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirado = New System.Windows.Forms.DateTimePicker()
        Me.Chk_Energizada = New System.Windows.Forms.CheckBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Chk_Espacador = New System.Windows.Forms.CheckBox()
        Me.Txt_Nivel = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Nivel_Poste = New System.Windows.Forms.Label()
        Me.Txt_Nivel_Poste = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Comprimento = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Comprimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Distancia = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Neutro = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Fase = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage()
        Me.Lbl_Posicao_2 = New System.Windows.Forms.Label()
        Me.Txt_Posicao_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel_2 = New System.Windows.Forms.Label()
        Me.Txt_S_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_S_Nox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Txt_S_Noy = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_S_Noy = New System.Windows.Forms.Label()
        Me.Lbl_Posicao_1 = New System.Windows.Forms.Label()
        Me.Txt_Posicao_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Txt_F_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_F_Nox = New System.Windows.Forms.Label()
        Me.Txt_F_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_F_Noy = New System.Windows.Forms.Label()
        Me.Pnl_Margin = New System.Windows.Forms.Panel()
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Tcl_Dados_Condutor_Tpg_Bitola.SuspendLayout()
        Me.Tcl_Dados_Condutor_Tpg_Outros.SuspendLayout()
        Me.Gbx_Dados_Fator_Conversao.SuspendLayout()
        Me.Gbx_Dados_Tracao_Projeto.SuspendLayout()
        Me.Gbx_Dados_Corrente.SuspendLayout()
        Me.Gbx_Dados_RN_XN_Neutro.SuspendLayout()
        Me.Gbx_Dados_R1_X1_Positiva.SuspendLayout()
        Me.Gbx_Dados_R0_X0_Zero.SuspendLayout()
        Me.Tcl_Dados_Tpg_MCPSE.SuspendLayout()
        Me.Tlp_Mcpse.SuspendLayout()
        Me.Tlp_Mcpse_Atributos.SuspendLayout()
        Me.Pnl_Mcpse_Atributos_Neutro.SuspendLayout()
        Me.Pnl_Mcpse_Atributos_Fase.SuspendLayout()
        Me.Pnl_Mcpse.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Condutor.SuspendLayout()
        Me.Tcl_Dados_Condutor_Tpg_Material.SuspendLayout()
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Tcl_Dados_Tpg_Condutor.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.SuspendLayout()
        Me.Pnl_Margin.SuspendLayout()
        Me.SuspendLayout()
        '
        'Txt_Ds_Conjunto_Eletrico
        '
        Me.Txt_Ds_Conjunto_Eletrico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Conjunto_Eletrico.Location = New System.Drawing.Point(480, 7)
        Me.Txt_Ds_Conjunto_Eletrico.MaxLength = 255
        Me.Txt_Ds_Conjunto_Eletrico.Name = "Txt_Ds_Conjunto_Eletrico"
        Me.Txt_Ds_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Ds_Conjunto_Eletrico.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Conjunto_Eletrico.TabIndex = 9
        Me.Txt_Ds_Conjunto_Eletrico.TabStop = False
        '
        'Txt_Sg_Conjunto_Eletrico
        '
        Me.Txt_Sg_Conjunto_Eletrico.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Conjunto_Eletrico.Location = New System.Drawing.Point(380, 7)
        Me.Txt_Sg_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Sg_Conjunto_Eletrico.Name = "Txt_Sg_Conjunto_Eletrico"
        Me.Txt_Sg_Conjunto_Eletrico.ReadOnly = True
        Me.Txt_Sg_Conjunto_Eletrico.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Conjunto_Eletrico.TabIndex = 8
        Me.Txt_Sg_Conjunto_Eletrico.TabStop = False
        Me.Txt_Sg_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Conjunto_Eletrico
        '
        Me.Txt_Id_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Conjunto_Eletrico.Location = New System.Drawing.Point(104, 7)
        Me.Txt_Id_Conjunto_Eletrico.MaxLength = 20
        Me.Txt_Id_Conjunto_Eletrico.Name = "Txt_Id_Conjunto_Eletrico"
        Me.Txt_Id_Conjunto_Eletrico.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Conjunto_Eletrico.TabIndex = 1
        Me.Txt_Id_Conjunto_Eletrico.Text = "0"
        Me.Txt_Id_Conjunto_Eletrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Fase_Conexao
        '
        Me.Txt_Sg_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Fase_Conexao.Location = New System.Drawing.Point(380, 94)
        Me.Txt_Sg_Tipo_Fase_Conexao.MaxLength = 4
        Me.Txt_Sg_Tipo_Fase_Conexao.Name = "Txt_Sg_Tipo_Fase_Conexao"
        Me.Txt_Sg_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Sg_Tipo_Fase_Conexao.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Fase_Conexao.TabIndex = 38
        Me.Txt_Sg_Tipo_Fase_Conexao.TabStop = False
        Me.Txt_Sg_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Tipo_Fase_Conexao
        '
        Me.Lbl_Tipo_Fase_Conexao.AutoSize = True
        Me.Lbl_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tipo_Fase_Conexao.Location = New System.Drawing.Point(7, 97)
        Me.Lbl_Tipo_Fase_Conexao.Name = "Lbl_Tipo_Fase_Conexao"
        Me.Lbl_Tipo_Fase_Conexao.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tipo_Fase_Conexao.TabIndex = 30
        Me.Lbl_Tipo_Fase_Conexao.Text = "Fase Conexão:"
        Me.Lbl_Tipo_Fase_Conexao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Tipo_Fase_Conexao
        '
        Me.Txt_Ds_Tipo_Fase_Conexao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Tipo_Fase_Conexao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Tipo_Fase_Conexao.Location = New System.Drawing.Point(427, 94)
        Me.Txt_Ds_Tipo_Fase_Conexao.MaxLength = 255
        Me.Txt_Ds_Tipo_Fase_Conexao.Name = "Txt_Ds_Tipo_Fase_Conexao"
        Me.Txt_Ds_Tipo_Fase_Conexao.ReadOnly = True
        Me.Txt_Ds_Tipo_Fase_Conexao.Size = New System.Drawing.Size(343, 23)
        Me.Txt_Ds_Tipo_Fase_Conexao.TabIndex = 39
        Me.Txt_Ds_Tipo_Fase_Conexao.TabStop = False
        '
        'Txt_Sg_Alimentador
        '
        Me.Txt_Sg_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Alimentador.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Alimentador.MaxLength = 20
        Me.Txt_Sg_Alimentador.Name = "Txt_Sg_Alimentador"
        Me.Txt_Sg_Alimentador.ReadOnly = True
        Me.Txt_Sg_Alimentador.Size = New System.Drawing.Size(101, 23)
        Me.Txt_Sg_Alimentador.TabIndex = 28
        Me.Txt_Sg_Alimentador.TabStop = False
        Me.Txt_Sg_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Conjunto_Eletrico
        '
        Me.Lbl_Conjunto_Eletrico.AutoSize = True
        Me.Lbl_Conjunto_Eletrico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conjunto_Eletrico.Location = New System.Drawing.Point(7, 11)
        Me.Lbl_Conjunto_Eletrico.Name = "Lbl_Conjunto_Eletrico"
        Me.Lbl_Conjunto_Eletrico.Size = New System.Drawing.Size(60, 15)
        Me.Lbl_Conjunto_Eletrico.TabIndex = 0
        Me.Lbl_Conjunto_Eletrico.Text = "Conjunto:"
        Me.Lbl_Conjunto_Eletrico.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Tipo_Fase_Conexao
        '
        Me.Txt_Id_Tipo_Fase_Conexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Tipo_Fase_Conexao.Location = New System.Drawing.Point(104, 94)
        Me.Txt_Id_Tipo_Fase_Conexao.MaxLength = 20
        Me.Txt_Id_Tipo_Fase_Conexao.Name = "Txt_Id_Tipo_Fase_Conexao"
        Me.Txt_Id_Tipo_Fase_Conexao.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Tipo_Fase_Conexao.TabIndex = 31
        Me.Txt_Id_Tipo_Fase_Conexao.Text = "0"
        Me.Txt_Id_Tipo_Fase_Conexao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Alimentador
        '
        Me.Lbl_Alimentador.AutoSize = True
        Me.Lbl_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Alimentador.Location = New System.Drawing.Point(7, 68)
        Me.Lbl_Alimentador.Name = "Lbl_Alimentador"
        Me.Lbl_Alimentador.Size = New System.Drawing.Size(76, 15)
        Me.Lbl_Alimentador.TabIndex = 20
        Me.Lbl_Alimentador.Text = "Alimentador:"
        Me.Lbl_Alimentador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Alimentador
        '
        Me.Txt_Ds_Alimentador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Alimentador.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Alimentador.Location = New System.Drawing.Point(480, 65)
        Me.Txt_Ds_Alimentador.MaxLength = 255
        Me.Txt_Ds_Alimentador.Name = "Txt_Ds_Alimentador"
        Me.Txt_Ds_Alimentador.ReadOnly = True
        Me.Txt_Ds_Alimentador.Size = New System.Drawing.Size(471, 23)
        Me.Txt_Ds_Alimentador.TabIndex = 29
        Me.Txt_Ds_Alimentador.TabStop = False
        '
        'Txt_Id_Alimentador
        '
        Me.Txt_Id_Alimentador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Alimentador.Location = New System.Drawing.Point(104, 65)
        Me.Txt_Id_Alimentador.MaxLength = 20
        Me.Txt_Id_Alimentador.Name = "Txt_Id_Alimentador"
        Me.Txt_Id_Alimentador.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Alimentador.TabIndex = 21
        Me.Txt_Id_Alimentador.Text = "0"
        Me.Txt_Id_Alimentador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Tipo_Jumper_Segmento
        '
        Me.Txt_Sg_Tipo_Jumper_Segmento.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Tipo_Jumper_Segmento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Tipo_Jumper_Segmento.Location = New System.Drawing.Point(380, 65)
        Me.Txt_Sg_Tipo_Jumper_Segmento.MaxLength = 2
        Me.Txt_Sg_Tipo_Jumper_Segmento.Name = "Txt_Sg_Tipo_Jumper_Segmento"
        Me.Txt_Sg_Tipo_Jumper_Segmento.ReadOnly = True
        Me.Txt_Sg_Tipo_Jumper_Segmento.Size = New System.Drawing.Size(48, 23)
        Me.Txt_Sg_Tipo_Jumper_Segmento.TabIndex = 28
        Me.Txt_Sg_Tipo_Jumper_Segmento.TabStop = False
        Me.Txt_Sg_Tipo_Jumper_Segmento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Sg_Condutor_Bitola_Neutro
        '
        Me.Txt_Sg_Condutor_Bitola_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(190, 72)
        Me.Txt_Sg_Condutor_Bitola_Neutro.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Neutro.Name = "Txt_Sg_Condutor_Bitola_Neutro"
        Me.Txt_Sg_Condutor_Bitola_Neutro.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Neutro.TabIndex = 14
        Me.Txt_Sg_Condutor_Bitola_Neutro.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Neutro
        '
        Me.Lbl_Condutor_Bitola_Neutro.AutoSize = True
        Me.Lbl_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(8, 75)
        Me.Lbl_Condutor_Bitola_Neutro.Name = "Lbl_Condutor_Bitola_Neutro"
        Me.Lbl_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Condutor_Bitola_Neutro.TabIndex = 12
        Me.Lbl_Condutor_Bitola_Neutro.Text = "Neutro:"
        Me.Lbl_Condutor_Bitola_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Condutor_Bitola_Neutro
        '
        Me.Txt_Ds_Condutor_Bitola_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(292, 72)
        Me.Txt_Ds_Condutor_Bitola_Neutro.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Neutro.Name = "Txt_Ds_Condutor_Bitola_Neutro"
        Me.Txt_Ds_Condutor_Bitola_Neutro.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(635, 23)
        Me.Txt_Ds_Condutor_Bitola_Neutro.TabIndex = 15
        Me.Txt_Ds_Condutor_Bitola_Neutro.TabStop = False
        '
        'Txt_Id_Condutor_Bitola_Neutro
        '
        Me.Txt_Id_Condutor_Bitola_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Bitola_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Neutro.Location = New System.Drawing.Point(61, 72)
        Me.Txt_Id_Condutor_Bitola_Neutro.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Neutro.Name = "Txt_Id_Condutor_Bitola_Neutro"
        Me.Txt_Id_Condutor_Bitola_Neutro.ReadOnly = True
        Me.Txt_Id_Condutor_Bitola_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Neutro.TabIndex = 13
        Me.Txt_Id_Condutor_Bitola_Neutro.TabStop = False
        Me.Txt_Id_Condutor_Bitola_Neutro.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Bitola_Fase_3
        '
        Me.Txt_Sg_Condutor_Bitola_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(190, 50)
        Me.Txt_Sg_Condutor_Bitola_Fase_3.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Name = "Txt_Sg_Condutor_Bitola_Fase_3"
        Me.Txt_Sg_Condutor_Bitola_Fase_3.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Fase_3.TabIndex = 10
        Me.Txt_Sg_Condutor_Bitola_Fase_3.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Fase_3
        '
        Me.Lbl_Condutor_Bitola_Fase_3.AutoSize = True
        Me.Lbl_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(8, 53)
        Me.Lbl_Condutor_Bitola_Fase_3.Name = "Lbl_Condutor_Bitola_Fase_3"
        Me.Lbl_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Bitola_Fase_3.TabIndex = 8
        Me.Lbl_Condutor_Bitola_Fase_3.Text = "Fase 3:"
        Me.Lbl_Condutor_Bitola_Fase_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Condutor_Bitola_Fase_3
        '
        Me.Txt_Id_Condutor_Bitola_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Id_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(61, 50)
        Me.Txt_Id_Condutor_Bitola_Fase_3.MaxLength = 20
        Me.Txt_Id_Condutor_Bitola_Fase_3.Name = "Txt_Id_Condutor_Bitola_Fase_3"
        Me.Txt_Id_Condutor_Bitola_Fase_3.ReadOnly = True
        Me.Txt_Id_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Condutor_Bitola_Fase_3.TabIndex = 9
        Me.Txt_Id_Condutor_Bitola_Fase_3.TabStop = False
        Me.Txt_Id_Condutor_Bitola_Fase_3.Text = "0"
        Me.Txt_Id_Condutor_Bitola_Fase_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tcl_Dados_Condutor_Tpg_Bitola
        '
        Me.Tcl_Dados_Condutor_Tpg_Bitola.BackColor = System.Drawing.SystemColors.Control
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Neutro)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Fase_3)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Fase_2)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Sg_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Lbl_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Ds_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Controls.Add(Me.Txt_Id_Condutor_Bitola_Fase_1)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Location = New System.Drawing.Point(4, 24)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Name = "Tcl_Dados_Condutor_Tpg_Bitola"
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Padding = New System.Windows.Forms.Padding(3)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Size = New System.Drawing.Size(936, 98)
        Me.Tcl_Dados_Condutor_Tpg_Bitola.TabIndex = 2
        Me.Tcl_Dados_Condutor_Tpg_Bitola.Text = "Bitola"
        '
        'Txt_Ds_Condutor_Bitola_Fase_3
        '
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Condutor_Bitola_Fase_3.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Location = New System.Drawing.Point(292, 50)
        Me.Txt_Ds_Condutor_Bitola_Fase_3.MaxLength = 255
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Name = "Txt_Ds_Condutor_Bitola_Fase_3"
        Me.Txt_Ds_Condutor_Bitola_Fase_3.ReadOnly = True
        Me.Txt_Ds_Condutor_Bitola_Fase_3.Size = New System.Drawing.Size(635, 23)
        Me.Txt_Ds_Condutor_Bitola_Fase_3.TabIndex = 11
        Me.Txt_Ds_Condutor_Bitola_Fase_3.TabStop = False
        '
        'Txt_Sg_Condutor_Bitola_Fase_2
        '
        Me.Txt_Sg_Condutor_Bitola_Fase_2.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(190, 28)
        Me.Txt_Sg_Condutor_Bitola_Fase_2.MaxLength = 20
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Name = "Txt_Sg_Condutor_Bitola_Fase_2"
        Me.Txt_Sg_Condutor_Bitola_Fase_2.ReadOnly = True
        Me.Txt_Sg_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(103, 23)
        Me.Txt_Sg_Condutor_Bitola_Fase_2.TabIndex = 6
        Me.Txt_Sg_Condutor_Bitola_Fase_2.TabStop = False
        Me.Txt_Sg_Condutor_Bitola_Fase_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Condutor_Bitola_Fase_2
        '
        Me.Lbl_Condutor_Bitola_Fase_2.AutoSize = True
        Me.Lbl_Condutor_Bitola_Fase_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Condutor_Bitola_Fase_2.Location = New System.Drawing.Point(8, 31)
        Me.Lbl_Condutor_Bitola_Fase_2.Name = "Lbl_Condutor_Bitola_Fase_2"
        Me.Lbl_Condutor_Bitola_Fase_2.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_Condutor_Bitola_Fase_2.TabIndex = 4
        Me.Lbl_Condutor_Bitola_Fase_2.Text = "Fase 2:"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
