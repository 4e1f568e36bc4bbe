Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Segmento_Media_Tensao_Dmv = New System.Windows.Forms.Button()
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
        Me.Btn_Reg_Ult_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Trecho_Segmento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Segmento_Condutor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_No_Carga = New System.Windows.Forms.Button()
        Me.Btn_No_Fonte = New System.Windows.Forms.Button()
        Me.Btn_Refresh_Mcpse = New System.Windows.Forms.Button()
        Me.Btn_Deslocamento = New System.Windows.Forms.Button()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Txt_Distancia = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Alteracao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Alteracao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_X3 = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Neutro = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Kg_Fase = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_X3 = New System.Windows.Forms.TextBox()
        Me.Txt_Nr_Barra = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Barra = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Comprimento_Extra = New System.Windows.Forms.Label()
        Me.Txt_Vl_Comprimento_Extra = New System.Windows.Forms.TextBox()
        Me.Lbl_X2 = New System.Windows.Forms.Label()
        Me.Txt_X2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_X1 = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_X1 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fios = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Comprimento = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fios = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado = New System.Windows.Forms.Label()
        Me.Lbl_Nivel = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirado = New System.Windows.Forms.DateTimePicker()
        Me.Chk_Energizada = New System.Windows.Forms.CheckBox()
        Me.Txt_Vl_Comprimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Chk_Espacador = New System.Windows.Forms.CheckBox()
        Me.Txt_Sg_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Nivel = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Tipo_Fase_Conexao = New System.Windows.Forms.Label()
        Me.Lbl_Nivel_Poste = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Nivel_Poste = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Jumper_Segmento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Jumper_Segmento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Jumper_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Jumper_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Natureza_Segmento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Natureza_Segmento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Natureza_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Natureza_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Trecho_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Trecho_Segmento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Trecho_Segmento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Trecho_Segmento = New System.Windows.Forms.Label()
        Me.Lbl_Distancia = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Comprimento = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Comprimento = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Condutores = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Segmento_Condutor = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Condutor = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Lbl_Material_Almox_Neutro = New System.Windows.Forms.Label()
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
        Me.Tcl_Dados_Condutor_Tpg_Bitola = New System.Windows.Forms.TabPage()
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
        Me.Txt_Id_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro = New System.Windows.Forms.TextBox()
        Me.Lbl_Segmento_Condutor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Segmento_Condutor = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Fase = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Txt_Texto = New System.Windows.Forms.TextBox()
        Me.Lbl_Texto = New System.Windows.Forms.Label()
        Me.Txt_Id_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_In_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Conjunto_Eletrico = New System.Windows.Forms.Label()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox()
        Me.Lbl_Alimentador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage()
        Me.Txt_F_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_S_Noy = New System.Windows.Forms.Label()
        Me.Lbl_F_Nox = New System.Windows.Forms.Label()
        Me.Txt_S_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_S_Nox = New System.Windows.Forms.Label()
        Me.Lbl_F_Noy = New System.Windows.Forms.Label()
        Me.Txt_S_Nox = New System.Windows.Forms.TextBox()
        Me.Txt_F_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_2 = New System.Windows.Forms.Label()
        Me.Txt_Posicao_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel_2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_1 = New System.Windows.Forms.Label()
        Me.Txt_Posicao_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel_1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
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
        Me.Lbl_Dt_Desativado = New System.Windows.Forms.Label()
        Me.Txt_Odi = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Imobilizacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Imobilizacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Ti = New System.Windows.Forms.Label()
        Me.Txt_Ti = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Ti = New System.Windows.Forms.TextBox()
        Me.Lbl_Uar = New System.Windows.Forms.Label()
        Me.Txt_Uar = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Sc = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Uar = New System.Windows.Forms.TextBox()
        Me.Txt_Sc = New System.Windows.Forms.TextBox()
        Me.Lbl_Sc = New System.Windows.Forms.Label()
        Me.Lbl_Odi = New System.Windows.Forms.Label()
        Me.Pnl_Margin = New System.Windows.Forms.Panel()
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Condutores.SuspendLayout()
        Me.Tcl_Dados_Condutor.SuspendLayout()
        Me.Tcl_Dados_Condutor_Tpg_Material.SuspendLayout()
        Me.Tcl_Dados_Condutor_Tpg_Isolacao.SuspendLayout()
        Me.Tcl_Dados_Condutor_Tpg_Bitola.SuspendLayout()
        Me.Tcl_Dados_Condutor_Tpg_Outros.SuspendLayout()
        Me.Gbx_Dados_Fator_Conversao.SuspendLayout()
        Me.Gbx_Dados_Tracao_Projeto.SuspendLayout()
        Me.Gbx_Dados_Corrente.SuspendLayout()
        Me.Gbx_Dados_RN_XN_Neutro.SuspendLayout()
        Me.Gbx_Dados_R1_X1_Positiva.SuspendLayout()
        Me.Gbx_Dados_R0_X0_Zero.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.SuspendLayout()
        Me.Tcl_Dados_Tpg_MCPSE.SuspendLayout()
        Me.Tlp_Mcpse.SuspendLayout()
        Me.Tlp_Mcpse_Atributos.SuspendLayout()
        Me.Pnl_Mcpse_Atributos_Neutro.SuspendLayout()
        Me.Pnl_Mcpse_Atributos_Fase.SuspendLayout()
        Me.Pnl_Mcpse.SuspendLayout()
        Me.Pnl_Margin.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 479)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(979, 22)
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
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao, Me.Tsp_Barra_Opcoes_Tsb_Dividir, Me.Tsp_Barra_Opcoes_Tsb_Atualizar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(979, 54)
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
        'Tsp_Barra_Opcoes_Tsb_Dividir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Image = My.Resources.Resources.seg_mt_d32x32
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Name = "Tsp_Barra_Opcoes_Tsb_Dividir"
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Size = New System.Drawing.Size(44, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.Text = "Divide"
        Me.Tsp_Barra_Opcoes_Tsb_Dividir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Retirar_Segmento_Media_Tensao_Dmv
        '
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.Image = My.Resources.Resources.remove16x16
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.Location = New System.Drawing.Point(231, 20)
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.Name = "Btn_Retirar_Segmento_Media_Tensao_Dmv"
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.TabIndex = 3
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Retirar_Segmento_Media_Tensao_Dmv, "Retirar")
        Me.Btn_Retirar_Segmento_Media_Tensao_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Segmento_Media_Tensao_Dmv
        '
        Me.Btn_Segmento_Media_Tensao_Dmv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Segmento_Media_Tensao_Dmv.Image = My.Resources.Resources.seta_left_right_16x16
        Me.Btn_Segmento_Media_Tensao_Dmv.Location = New System.Drawing.Point(205, 20)
        Me.Btn_Segmento_Media_Tensao_Dmv.Name = "Btn_Segmento_Media_Tensao_Dmv"
        Me.Btn_Segmento_Media_Tensao_Dmv.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Segmento_Media_Tensao_Dmv.TabIndex = 2
        Me.Btn_Segmento_Media_Tensao_Dmv.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Segmento_Media_Tensao_Dmv, "Trocar")
        Me.Btn_Segmento_Media_Tensao_Dmv.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 66
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 63
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 65
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Enabled = False
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 64
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Enabled = False
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 67
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Enabled = False
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 62
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza (F3)")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Name = "Btn_Reg_Ult_Tipo_Fases_Polos"
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabIndex = 50
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fases_Polos, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Name = "Btn_Reg_Pri_Tipo_Fases_Polos"
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabIndex = 47
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fases_Polos, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Enabled = False
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Name = "Btn_Reg_Prox_Tipo_Fases_Polos"
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabIndex = 49
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabStop = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
