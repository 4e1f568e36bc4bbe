Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Corrente_Nominal = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Corrente_Nominal = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Corrente_Maxima = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Corrente_Maxima = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Modulo_Display_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Modulo_Display_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Modulo_Display_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Modulo_Display_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Modulo_Display_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Modulo_Display_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Eq_Medidor = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Refresh_Mcpse = New System.Windows.Forms.Button()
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
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrente_Maxima = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tipo_Corrente_Maxima = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Corrente_Maxima = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Corrente_Maxima = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrente_Nominal = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tipo_Corrente_Nominal = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Corrente_Nominal = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Corrente_Nominal = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Unidade = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Fase_Caracteristica = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Comunicacao_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Modulo_Display_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Modulo_Display_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Modulo_Display_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Modulo_Display_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Modulo_Corte_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Grandeza_Medida_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Txt_Nr_Digitos = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Chk_Digital = New System.Windows.Forms.CheckBox()
        Me.Lbl_Nr_Serie = New System.Windows.Forms.Label()
        Me.Lbl_Modelo = New System.Windows.Forms.Label()
        Me.Txt_Nr_Serie = New System.Windows.Forms.TextBox()
        Me.Txt_Modelo = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Fabricante = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Fabricante = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Fabricante = New System.Windows.Forms.TextBox()
        Me.Lbl_Fabricante = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Alimentador = New System.Windows.Forms.Label()
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Conjunto_Eletrico = New System.Windows.Forms.Label()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Lbl_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Constante_Datas = New System.Windows.Forms.TabPage()
        Me.Lbl_Constante_Kvar_FP = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kvar_FP = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kvar_P = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kvar_P = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kvarh_FP = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kvarh_FP = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kvarh_P = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kvarh_P = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kw_FP = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kw_FP = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kw_P = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kw_P = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kwh_FP = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kwh_FP = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kwh_I = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kwh_I = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante_Kwh_P = New System.Windows.Forms.Label()
        Me.Txt_Constante_Kwh_P = New System.Windows.Forms.TextBox()
        Me.Lbl_Constante = New System.Windows.Forms.Label()
        Me.Txt_Constante = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Retirado = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Retirado = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Afericao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Afericao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Movimentacao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Inspencao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Fabricacao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Compra = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Movimentacao = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Fabricacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Inspencao = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Compra = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Tcl_Dados_Tpg_MCPSE = New System.Windows.Forms.TabPage()
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Desativacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Imobilizacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Imobilizacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Sc = New System.Windows.Forms.TextBox()
        Me.Txt_Sc = New System.Windows.Forms.TextBox()
        Me.Lbl_Sc = New System.Windows.Forms.Label()
        Me.Txt_Ds_Uar = New System.Windows.Forms.TextBox()
        Me.Txt_Uar = New System.Windows.Forms.TextBox()
        Me.Lbl_Uar = New System.Windows.Forms.Label()
        Me.Txt_Ds_A6 = New System.Windows.Forms.TextBox()
        Me.Txt_A6 = New System.Windows.Forms.TextBox()
        Me.Lbl_A6 = New System.Windows.Forms.Label()
        Me.Txt_Ds_A5 = New System.Windows.Forms.TextBox()
        Me.Txt_A5 = New System.Windows.Forms.TextBox()
        Me.Lbl_A5 = New System.Windows.Forms.Label()
        Me.Txt_Ds_A4 = New System.Windows.Forms.TextBox()
        Me.Txt_A4 = New System.Windows.Forms.TextBox()
        Me.Lbl_A4 = New System.Windows.Forms.Label()
        Me.Txt_Ds_A3 = New System.Windows.Forms.TextBox()
        Me.Txt_A3 = New System.Windows.Forms.TextBox()
        Me.Lbl_A3 = New System.Windows.Forms.Label()
        Me.Txt_Ds_A2 = New System.Windows.Forms.TextBox()
        Me.Txt_A2 = New System.Windows.Forms.TextBox()
        Me.Lbl_A2 = New System.Windows.Forms.Label()
        Me.Txt_Ds_A1 = New System.Windows.Forms.TextBox()
        Me.Txt_A1 = New System.Windows.Forms.TextBox()
        Me.Lbl_A1 = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tuc = New System.Windows.Forms.TextBox()
        Me.Txt_Tuc = New System.Windows.Forms.TextBox()
        Me.Lbl_Tuc = New System.Windows.Forms.Label()
        Me.Txt_Ds_Cm = New System.Windows.Forms.TextBox()
        Me.Txt_Cm = New System.Windows.Forms.TextBox()
        Me.Lbl_Cm = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ti = New System.Windows.Forms.TextBox()
        Me.Txt_Ti = New System.Windows.Forms.TextBox()
        Me.Lbl_Ti = New System.Windows.Forms.Label()
        Me.Txt_Odi = New System.Windows.Forms.TextBox()
        Me.Lbl_Odi = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Un_Consumidor = New System.Windows.Forms.TabPage()
        Me.Chk_Novo_Medicao = New System.Windows.Forms.CheckBox()
        Me.Chk_Novo_Medicao_Del = New System.Windows.Forms.CheckBox()
        Me.Chk_Novo_Medicao_Dlo = New System.Windows.Forms.CheckBox()
        Me.Dwg_Vw_UnC_Rl = New System.Windows.Forms.DataGridView()
        Me.Tsp_Vw_UnC_Rl = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Vw_UnC_Rl_Tsl_Qtd_Total = New System.Windows.Forms.ToolStripLabel()
        Me.Tsp_Vw_UnC_Rl_Tst_Qtd_Total = New System.Windows.Forms.ToolStripTextBox()
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Fase_Caracteristica.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Constante_Datas.SuspendLayout()
        Me.Tcl_Dados_Tpg_MCPSE.SuspendLayout()
        Me.Tcl_Dados_Tpg_Un_Consumidor.SuspendLayout()
        CType(Me.Dwg_Vw_UnC_Rl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tsp_Vw_UnC_Rl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Unidade
        '
        Me.Btn_Reg_Ult_Tipo_Unidade.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Unidade.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Unidade.Name = "Btn_Reg_Ult_Tipo_Unidade"
        Me.Btn_Reg_Ult_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Unidade.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Unidade, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Unidade
        '
        Me.Btn_Reg_Pri_Tipo_Unidade.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Unidade.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Unidade.Name = "Btn_Reg_Pri_Tipo_Unidade"
        Me.Btn_Reg_Pri_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Unidade.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Unidade, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Unidade
        '
        Me.Btn_Reg_Prox_Tipo_Unidade.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Unidade.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Unidade.Name = "Btn_Reg_Prox_Tipo_Unidade"
        Me.Btn_Reg_Prox_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Unidade.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Unidade, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Unidade
        '
        Me.Btn_Reg_Ant_Tipo_Unidade.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Unidade.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Unidade.Name = "Btn_Reg_Ant_Tipo_Unidade"
        Me.Btn_Reg_Ant_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Unidade.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Unidade, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Unidade
        '
        Me.Btn_Cadastro_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Unidade.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Unidade.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Unidade.Name = "Btn_Cadastro_Tipo_Unidade"
        Me.Btn_Cadastro_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Unidade.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Unidade, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Unidade
        '
        Me.Btn_Localiza_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Unidade.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Unidade.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Unidade.Name = "Btn_Localiza_Tipo_Unidade"
        Me.Btn_Localiza_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Unidade.TabIndex = 2
        Me.Btn_Localiza_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Unidade, "Localiza")
        Me.Btn_Localiza_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Eq_Medidor
        '
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor.Name = "Btn_Reg_Ult_Tipo_Eq_Medidor"
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Eq_Medidor, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Eq_Medidor
        '
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor.Name = "Btn_Reg_Pri_Tipo_Eq_Medidor"
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Eq_Medidor, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Eq_Medidor
        '
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor.Name = "Btn_Reg_Prox_Tipo_Eq_Medidor"
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Eq_Medidor, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Eq_Medidor
        '
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor.Name = "Btn_Reg_Ant_Tipo_Eq_Medidor"
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Eq_Medidor, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Eq_Medidor
        '
        Me.Btn_Cadastro_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Eq_Medidor.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Eq_Medidor.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Eq_Medidor.Name = "Btn_Cadastro_Tipo_Eq_Medidor"
        Me.Btn_Cadastro_Tipo_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Eq_Medidor.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Eq_Medidor, "Cadastro")
        Me.Btn_Cadastro_Tipo_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Eq_Medidor
        '
        Me.Btn_Localiza_Tipo_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Eq_Medidor.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Eq_Medidor.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Eq_Medidor.Name = "Btn_Localiza_Tipo_Eq_Medidor"
        Me.Btn_Localiza_Tipo_Eq_Medidor.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Eq_Medidor.TabIndex = 12
        Me.Btn_Localiza_Tipo_Eq_Medidor.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Eq_Medidor, "Localiza")
        Me.Btn_Localiza_Tipo_Eq_Medidor.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Tensao
        '
        Me.Btn_Localiza_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Tensao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Tensao.Name = "Btn_Localiza_Tipo_Tensao"
        Me.Btn_Localiza_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Tensao.TabIndex = 22
        Me.Btn_Localiza_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Tensao
        '
        Me.Btn_Cadastro_Tipo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Tensao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Tensao.Name = "Btn_Cadastro_Tipo_Tensao"
        Me.Btn_Cadastro_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Tensao.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Tensao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Tensao.Name = "Btn_Reg_Ant_Tipo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Tensao.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Tensao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Tensao.Name = "Btn_Reg_Prox_Tipo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Tensao.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Tensao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Tensao.Name = "Btn_Reg_Pri_Tipo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Tensao.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Tensao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Tensao.Name = "Btn_Reg_Ult_Tipo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Tensao.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Corrente_Nominal
        '
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal.Name = "Btn_Reg_Ult_Tipo_Corrente_Nominal"
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Corrente_Nominal, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Corrente_Nominal.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Corrente_Nominal
        '
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal.Name = "Btn_Reg_Pri_Tipo_Corrente_Nominal"
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Corrente_Nominal, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Corrente_Nominal.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Corrente_Nominal
        '
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal.Name = "Btn_Reg_Prox_Tipo_Corrente_Nominal"
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Corrente_Nominal, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Corrente_Nominal.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Corrente_Nominal
        '
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal.Name = "Btn_Reg_Ant_Tipo_Corrente_Nominal"
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Corrente_Nominal, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Corrente_Nominal.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Corrente_Nominal
        '
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.Name = "Btn_Cadastro_Tipo_Corrente_Nominal"
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Corrente_Nominal, "Cadastro")
        Me.Btn_Cadastro_Tipo_Corrente_Nominal.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Corrente_Nominal
        '
        Me.Btn_Localiza_Tipo_Corrente_Nominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Corrente_Nominal.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Corrente_Nominal.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Corrente_Nominal.Name = "Btn_Localiza_Tipo_Corrente_Nominal"
        Me.Btn_Localiza_Tipo_Corrente_Nominal.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Corrente_Nominal.TabIndex = 32
        Me.Btn_Localiza_Tipo_Corrente_Nominal.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Corrente_Nominal, "Localiza")
        Me.Btn_Localiza_Tipo_Corrente_Nominal.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Corrente_Maxima
        '
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima.Name = "Btn_Reg_Ult_Tipo_Corrente_Maxima"
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima.TabIndex = 46
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Corrente_Maxima, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Corrente_Maxima.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Corrente_Maxima
        '
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima.Name = "Btn_Reg_Pri_Tipo_Corrente_Maxima"
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima.TabIndex = 43
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Corrente_Maxima, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Corrente_Maxima.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Corrente_Maxima
        '
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima.Name = "Btn_Reg_Prox_Tipo_Corrente_Maxima"
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima.TabIndex = 45
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Corrente_Maxima, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Corrente_Maxima.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Corrente_Maxima
        '
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima.Name = "Btn_Reg_Ant_Tipo_Corrente_Maxima"
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima.TabIndex = 44
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Corrente_Maxima, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Corrente_Maxima.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Corrente_Maxima
        '
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.Name = "Btn_Cadastro_Tipo_Corrente_Maxima"
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.TabIndex = 47
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Corrente_Maxima, "Cadastro")
        Me.Btn_Cadastro_Tipo_Corrente_Maxima.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Corrente_Maxima
        '
        Me.Btn_Localiza_Tipo_Corrente_Maxima.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Corrente_Maxima.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Corrente_Maxima.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Tipo_Corrente_Maxima.Name = "Btn_Localiza_Tipo_Corrente_Maxima"
        Me.Btn_Localiza_Tipo_Corrente_Maxima.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Corrente_Maxima.TabIndex = 42
        Me.Btn_Localiza_Tipo_Corrente_Maxima.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Corrente_Maxima, "Localiza")
        Me.Btn_Localiza_Tipo_Corrente_Maxima.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Enabled = False
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Name = "Btn_Reg_Ult_Tipo_Fase_Conexao"
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fase_Conexao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Name = "Btn_Reg_Ult_Tipo_Fases_Polos"
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Fases_Polos, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Name = "Btn_Reg_Pri_Tipo_Fases_Polos"
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fases_Polos, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Fase_Conexao
        '
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Enabled = False
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Name = "Btn_Reg_Pri_Tipo_Fase_Conexao"
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Fase_Conexao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Name = "Btn_Reg_Prox_Tipo_Fases_Polos"
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Fases_Polos, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Fases_Polos.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Fases_Polos
        '
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Name = "Btn_Reg_Ant_Tipo_Fases_Polos"
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Fases_Polos.TabIndex = 4
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
