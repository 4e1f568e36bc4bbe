Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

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
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao = New System.Windows.Forms.ToolStripButton()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Lbl_Qt_Fios = New System.Windows.Forms.Label()
        Me.Chk_Neutro = New System.Windows.Forms.CheckBox()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fios = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Lbl_Material_Almox_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Formacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Formacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Formacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Formacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Geometria = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Geometria = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Geometria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Geometria = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Material = New System.Windows.Forms.TabPage()
        Me.Btn_Reg_Ult_Condutor_Material_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Material_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Material_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Material_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Material_Neutro = New System.Windows.Forms.Button()
        Me.Txt_Sg_Condutor_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Condutor_Material_Neutro = New System.Windows.Forms.Button()
        Me.Txt_Id_Condutor_Material_Neutro = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Condutor_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.Txt_Sg_Condutor_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Fase_3 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Condutor_Material_Fase_3 = New System.Windows.Forms.Button()
        Me.Txt_Id_Condutor_Material_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Condutor_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.Txt_Sg_Condutor_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Fase_2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Condutor_Material_Fase_2 = New System.Windows.Forms.Button()
        Me.Txt_Id_Condutor_Material_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Condutor_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.Txt_Sg_Condutor_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Material_Fase_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Condutor_Material_Fase_1 = New System.Windows.Forms.Button()
        Me.Txt_Id_Condutor_Material_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Isolacao = New System.Windows.Forms.TabPage()
        Me.Btn_Reg_Ult_Condutor_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.Txt_Sg_Condutor_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Isolacao_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Condutor_Isolacao_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Isolacao_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Isolacao_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Isolacao_Fase_1 = New System.Windows.Forms.Button()
        Me.Tcl_Dados_Tpg_Bitola = New System.Windows.Forms.TabPage()
        Me.Btn_Reg_Ult_Condutor_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.Txt_Sg_Condutor_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Bitola_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Bitola_Fase_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Bitola_Fase_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Condutor_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Condutor_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Condutor_Bitola_Fase_1 = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Condutor_Bitola_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Bitola_Fase_3 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Bitola_Fase_2 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Bitola_Fase_1 = New System.Windows.Forms.Button()
        Me.Txt_Vl_Fator_Conversao_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Fator_Conversao_Fase = New System.Windows.Forms.Label()
        Me.Gbx_Dados_Corrente = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Corrente_Maxima = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Corrente_Maxima = New System.Windows.Forms.Label()
        Me.Txt_Vl_Corrente_Nominal = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Corrente_Nominal = New System.Windows.Forms.Label()
        Me.Gbx_Dados_R1_X1_Positiva = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_X1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_X1 = New System.Windows.Forms.Label()
        Me.Txt_Vl_R1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_R1 = New System.Windows.Forms.Label()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Material_Almox_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Material_Almox_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Material_Almox_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Material_Almox_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Material_Almox_Neutro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Material_Almox_Fase = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Material_Almox_Fase = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Geometria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Material_Almox_Fase = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Material_Almox_Fase = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Material_Almox_Fase = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Condutor_Formacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Refresh_Mcpse = New System.Windows.Forms.Button()
        Me.Gbx_Dados_R0_X0_Zero = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_X0 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_X0 = New System.Windows.Forms.Label()
        Me.Txt_Vl_R0 = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_R0 = New System.Windows.Forms.Label()
        Me.Gbx_Dados_Tracao_Projeto = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Tracao_Projeto_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Tracao_Projeto_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tracao_Projeto_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Tracao_Projeto_Fase = New System.Windows.Forms.Label()
        Me.Gbx_Dados_RN_XN_Neutro = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_XN = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_XN = New System.Windows.Forms.Label()
        Me.Txt_Vl_RN = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_RN = New System.Windows.Forms.Label()
        Me.Txt_Vl_Fator_Conversao_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Fator_Conversao_Neutro = New System.Windows.Forms.Label()
        Me.Gbx_Dados_Fator_Conversao = New System.Windows.Forms.GroupBox()
        Me.Gbx_Dados_Outros = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Tcl_Principal = New System.Windows.Forms.TabControl()
        Me.Tcl_Principal_Tpg_Dados = New System.Windows.Forms.TabPage()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Tcl_Principal_Tpg_Caracteristicas = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Resistencia_Regulatoria = New System.Windows.Forms.TextBox()
        Me.Tcl_Principal_Tpg_MCPSE = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Uar = New System.Windows.Forms.TextBox()
        Me.Txt_Uar = New System.Windows.Forms.TextBox()
        Me.Lbl_Uar = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_A6_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A6_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A6_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_A5_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A5_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A5_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_A4_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A4_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A4_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_A3_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A3_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A3_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_A2_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A2_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A2_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_A1_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_A1_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_A1_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Cm_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Cm_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Cm_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Ds_Cm_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Cm_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Cm_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_A6_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A6_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_A6_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_A5_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A5_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_A5_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_A4_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A4_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_A4_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_A3_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A3_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_A3_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_A2_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A2_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_A2_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_A1_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_A1_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_A1_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tuc_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Tuc_Fase = New System.Windows.Forms.TextBox()
        Me.Lbl_Tuc_Fase = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tuc_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Tuc_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Tuc_Neutro = New System.Windows.Forms.Label()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Material.SuspendLayout()
        Me.Tcl_Dados_Tpg_Isolacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Bitola.SuspendLayout()
        Me.Gbx_Dados_Corrente.SuspendLayout()
        Me.Gbx_Dados_R1_X1_Positiva.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados_R0_X0_Zero.SuspendLayout()
        Me.Gbx_Dados_Tracao_Projeto.SuspendLayout()
        Me.Gbx_Dados_RN_XN_Neutro.SuspendLayout()
        Me.Gbx_Dados_Fator_Conversao.SuspendLayout()
        Me.Gbx_Dados_Outros.SuspendLayout()
        Me.Tcl_Principal.SuspendLayout()
        Me.Tcl_Principal_Tpg_Dados.SuspendLayout()
        Me.Tcl_Principal_Tpg_Caracteristicas.SuspendLayout()
        Me.Tcl_Principal_Tpg_MCPSE.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao, Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao, Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao, Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(982, 54)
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
        'Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Image = My.Resources.Resources.seg_mt32x32
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Name = "Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao"
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.Text = "M.T."
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao.ToolTipText = "Segmento Média Tensão"
        '
        'Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Image = My.Resources.Resources.seg_bt32x32
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Name = "Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao"
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.Text = "B.T."
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao.ToolTipText = "Segmento Baixa Tensão"
        '
        'Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.Image = My.Resources.Resources.Ramal_32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.Name = "Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao"
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.Size = New System.Drawing.Size(44, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.Text = "&Ramal"
        Me.Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Qt_Fios)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Neutro)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Qt_Fases)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Qt_Fios)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Qt_Fases)
        Me.Gbx_Dados.Controls.Add(Me.Chk_Ativo)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Descricao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sigla)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id)
        Me.Gbx_Dados.Location = New System.Drawing.Point(9, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(965, 83)
        Me.Gbx_Dados.TabIndex = 1
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Segmento do Condutor"
        '
        'Lbl_Qt_Fios
        '
        Me.Lbl_Qt_Fios.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fios.AutoSize = True
        Me.Lbl_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fios.Location = New System.Drawing.Point(599, 24)
        Me.Lbl_Qt_Fios.Name = "Lbl_Qt_Fios"
        Me.Lbl_Qt_Fios.Size = New System.Drawing.Size(57, 15)
        Me.Lbl_Qt_Fios.TabIndex = 4
        Me.Lbl_Qt_Fios.Text = "Qtd. Fios:"
        Me.Lbl_Qt_Fios.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Neutro
        '
        Me.Chk_Neutro.AutoSize = True
        Me.Chk_Neutro.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Neutro.Location = New System.Drawing.Point(825, 22)
        Me.Chk_Neutro.Name = "Chk_Neutro"
        Me.Chk_Neutro.Size = New System.Drawing.Size(66, 19)
        Me.Chk_Neutro.TabIndex = 8
        Me.Chk_Neutro.Text = "Neutro:"
        Me.Chk_Neutro.UseVisualStyleBackColor = True
        '
        'Txt_Qt_Fases
        '
        Me.Txt_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fases.Location = New System.Drawing.Point(774, 20)
        Me.Txt_Qt_Fases.MaxLength = 1
        Me.Txt_Qt_Fases.Name = "Txt_Qt_Fases"
        Me.Txt_Qt_Fases.Size = New System.Drawing.Size(45, 23)
        Me.Txt_Qt_Fases.TabIndex = 7
        Me.Txt_Qt_Fases.Text = "0"
        Me.Txt_Qt_Fases.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Qt_Fios
        '
        Me.Txt_Qt_Fios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qt_Fios.Location = New System.Drawing.Point(656, 20)
        Me.Txt_Qt_Fios.MaxLength = 1
        Me.Txt_Qt_Fios.Name = "Txt_Qt_Fios"
        Me.Txt_Qt_Fios.Size = New System.Drawing.Size(53, 23)
        Me.Txt_Qt_Fios.TabIndex = 5
        Me.Txt_Qt_Fios.Text = "0"
        Me.Txt_Qt_Fios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Qt_Fases
        '
        Me.Lbl_Qt_Fases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Qt_Fases.AutoSize = True
        Me.Lbl_Qt_Fases.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Qt_Fases.Location = New System.Drawing.Point(713, 24)
        Me.Lbl_Qt_Fases.Name = "Lbl_Qt_Fases"
        Me.Lbl_Qt_Fases.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Qt_Fases.TabIndex = 6
        Me.Lbl_Qt_Fases.Text = "Qtd.Fases:"
        Me.Lbl_Qt_Fases.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chk_Ativo
        '
        Me.Chk_Ativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chk_Ativo.AutoSize = True
        Me.Chk_Ativo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_Ativo.Checked = True
        Me.Chk_Ativo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ativo.Enabled = False
        Me.Chk_Ativo.Location = New System.Drawing.Point(897, 22)
        Me.Chk_Ativo.Name = "Chk_Ativo"
        Me.Chk_Ativo.Size = New System.Drawing.Size(57, 19)
        Me.Chk_Ativo.TabIndex = 9
        Me.Chk_Ativo.TabStop = False
        Me.Chk_Ativo.Text = "Ativo:"
        Me.Chk_Ativo.UseVisualStyleBackColor = True
        '
        'Txt_Descricao
        '
        Me.Txt_Descricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Descricao.Location = New System.Drawing.Point(73, 50)
        Me.Txt_Descricao.MaxLength = 255
        Me.Txt_Descricao.Name = "Txt_Descricao"
        Me.Txt_Descricao.Size = New System.Drawing.Size(881, 23)
        Me.Txt_Descricao.TabIndex = 11
        '
        'Lbl_Descricao
        '
        Me.Lbl_Descricao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Descricao.AutoSize = True
        Me.Lbl_Descricao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Descricao.Location = New System.Drawing.Point(6, 53)
        Me.Lbl_Descricao.Name = "Lbl_Descricao"
        Me.Lbl_Descricao.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Descricao.TabIndex = 10
        Me.Lbl_Descricao.Text = "Descrição:"
        Me.Lbl_Descricao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Sigla
        '
        Me.Txt_Sigla.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sigla.Location = New System.Drawing.Point(250, 20)
        Me.Txt_Sigla.MaxLength = 100
        Me.Txt_Sigla.Name = "Txt_Sigla"
        Me.Txt_Sigla.Size = New System.Drawing.Size(343, 23)
        Me.Txt_Sigla.TabIndex = 3
        '
        'Lbl_Sigla
        '
        Me.Lbl_Sigla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Sigla.AutoSize = True
        Me.Lbl_Sigla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sigla.Location = New System.Drawing.Point(209, 24)
        Me.Lbl_Sigla.Name = "Lbl_Sigla"
        Me.Lbl_Sigla.Size = New System.Drawing.Size(35, 15)
        Me.Lbl_Sigla.TabIndex = 2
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
        'Lbl_Material_Almox_Neutro
        '
        Me.Lbl_Material_Almox_Neutro.AutoSize = True
        Me.Lbl_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro.Location = New System.Drawing.Point(3, 126)
        Me.Lbl_Material_Almox_Neutro.Name = "Lbl_Material_Almox_Neutro"
        Me.Lbl_Material_Almox_Neutro.Size = New System.Drawing.Size(50, 15)
        Me.Lbl_Material_Almox_Neutro.TabIndex = 38
        Me.Lbl_Material_Almox_Neutro.Text = "Almx N:"
        Me.Lbl_Material_Almox_Neutro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro
        '
        Me.Txt_Ds_Material_Almox_Neutro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro.Location = New System.Drawing.Point(322, 122)
        Me.Txt_Ds_Material_Almox_Neutro.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro.Name = "Txt_Ds_Material_Almox_Neutro"
        Me.Txt_Ds_Material_Almox_Neutro.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro.Size = New System.Drawing.Size(628, 23)
        Me.Txt_Ds_Material_Almox_Neutro.TabIndex = 45
        Me.Txt_Ds_Material_Almox_Neutro.TabStop = False
        '
        'Txt_Id_Material_Almox_Neutro
        '
        Me.Txt_Id_Material_Almox_Neutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro.Location = New System.Drawing.Point(69, 122)
        Me.Txt_Id_Material_Almox_Neutro.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro.Name = "Txt_Id_Material_Almox_Neutro"
        Me.Txt_Id_Material_Almox_Neutro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro.TabIndex = 39
        Me.Txt_Id_Material_Almox_Neutro.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Fase
        '
        Me.Lbl_Material_Almox_Fase.AutoSize = True
        Me.Lbl_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase.Location = New System.Drawing.Point(3, 97)
        Me.Lbl_Material_Almox_Fase.Name = "Lbl_Material_Almox_Fase"
        Me.Lbl_Material_Almox_Fase.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Fase.TabIndex = 30
        Me.Lbl_Material_Almox_Fase.Text = "Almx F:"
        Me.Lbl_Material_Almox_Fase.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Fase
        '
        Me.Txt_Ds_Material_Almox_Fase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase.Location = New System.Drawing.Point(322, 93)
        Me.Txt_Ds_Material_Almox_Fase.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase.Name = "Txt_Ds_Material_Almox_Fase"
        Me.Txt_Ds_Material_Almox_Fase.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase.Size = New System.Drawing.Size(628, 23)
        Me.Txt_Ds_Material_Almox_Fase.TabIndex = 37
        Me.Txt_Ds_Material_Almox_Fase.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase
        '
        Me.Txt_Id_Material_Almox_Fase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase.Location = New System.Drawing.Point(69, 93)
        Me.Txt_Id_Material_Almox_Fase.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase.Name = "Txt_Id_Material_Almox_Fase"
        Me.Txt_Id_Material_Almox_Fase.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase.TabIndex = 31
        Me.Txt_Id_Material_Almox_Fase.Text = "0"
        Me.Txt_Id_Material_Almox_Fase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Condutor_Formacao
        '
        Me.Txt_Sg_Condutor_Formacao.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Condutor_Formacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Condutor_Formacao.Location = New System.Drawing.Point(345, 64)
        Me.Txt_Sg_Condutor_Formacao.MaxLength = 3
        Me.Txt_Sg_Condutor_Formacao.Name = "Txt_Sg_Condutor_Formacao"
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
    End Sub

End Class
