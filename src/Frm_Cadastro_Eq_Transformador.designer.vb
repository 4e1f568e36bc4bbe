Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Txt_Vl_Impedancia = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Xlt = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Xht = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Xhl = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_R = New System.Windows.Forms.TextBox()
        Me.Txt_Pw_Ferro = New System.Windows.Forms.TextBox()
        Me.Txt_Pw_Cobre = New System.Windows.Forms.TextBox()
        Me.Txt_Massa = New System.Windows.Forms.TextBox()
        Me.Btn_Reg_Ult_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tap = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tap = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tap = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tap = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tap = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Tap = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Nucleo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Nucleo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Nucleo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Nucleo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Nucleo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Ligacao_Nucleo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Ligacao_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fases_Polos = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tensao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tensao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tensao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tensao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tensao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Tensao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tensao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tensao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tensao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tensao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tensao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Tensao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tensao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tensao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tensao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tensao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tensao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Tensao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Comutacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Comutacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Comutacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Comutacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Comutacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Comutacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Perdas_Trafo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Perdas_Trafo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Perdas_Trafo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Perdas_Trafo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Perdas_Trafo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Protecao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Perdas_Trafo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Posicao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Posicao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Posicao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Posicao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Posicao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Potencia_Aparente = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Posicao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Potencia_Aparente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Potencia_Aparente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Potencia_Aparente = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Potencia_Aparente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Potencia_Aparente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Eq_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Subestacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Refresh_Mcpse = New System.Windows.Forms.Button()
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
        Me.Tsp_Barra_Opcoes_Tsb_Copiar = New System.Windows.Forms.ToolStripButton()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Pbx_Esquema = New System.Windows.Forms.PictureBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Txt_Nr_Serie = New System.Windows.Forms.TextBox()
        Me.Lbl_Nr_Serie = New System.Windows.Forms.Label()
        Me.Lbl_Modelo = New System.Windows.Forms.Label()
        Me.Txt_Modelo = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Tipo_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Transformador = New System.Windows.Forms.Label()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Tap = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Tap = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Tap = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Tap = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Ligacao_Ventilacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Ligacao_Interna_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Ligacao_Nucleo = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ligacao_Nucleo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Ligacao_Nucleo = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Ligacao_Nucleo = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Ligacao_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ligacao_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Ligacao_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Ligacao_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Faseamento_Tensao = New System.Windows.Forms.TabPage()
        Me.Txt_Enrolamento_Secundario = New System.Windows.Forms.TextBox()
        Me.Txt_Enrolamento_Primario = New System.Windows.Forms.TextBox()
        Me.Lbl_Enrolamento_Primario_Secundario = New System.Windows.Forms.Label()
        Me.Lbl_X3 = New System.Windows.Forms.Label()
        Me.Txt_X3 = New System.Windows.Forms.TextBox()
        Me.Lbl_X2 = New System.Windows.Forms.Label()
        Me.Txt_X2 = New System.Windows.Forms.TextBox()
        Me.Lbl_X1 = New System.Windows.Forms.Label()
        Me.Txt_X1 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Gbx_Dados_Eletricos_Tensao_Nominal = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Tipo_Tensao_Terciaria = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Tensao_Terciaria = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Tensao_Terciaria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Tensao_Terciaria = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Tensao_Secundaria = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Tensao_Secundaria = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Tensao_Secundaria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Tensao_Secundaria = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Tensao_Primaria = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Tensao_Primaria = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Tensao_Primaria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Tensao_Primaria = New System.Windows.Forms.TextBox()
        Me.Gbx_Dados_Eletricos_Fases = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao_Terciaria = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao_Secundaria = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Fase_Conexao_Primaria = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Dtp_Dt_Retirado = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Retirado = New System.Windows.Forms.Label()
        Me.Lbl_Massa = New System.Windows.Forms.Label()
        Me.Lbl_Pw_Cobre = New System.Windows.Forms.Label()
        Me.Lbl_Pw_Ferro = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Protecao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Comutacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Comutacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Comutacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Protecao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Comutacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Protecao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Protecao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Perdas_Trafo = New System.Windows.Forms.TextBox()
        Me.Lbl_Perdas_Trafo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Perdas_Trafo = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Perdas_Trafo = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Instalacao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Manutencao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Manutencao = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Lbl_Reatancia_Sec_Ter = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Movimentacao = New System.Windows.Forms.Label()
        Me.Lbl_Reatancia_Pri_Ter = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Inspencao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Fabricacao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Compra = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Movimentacao = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Fabricacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Reatancia_Pri_Sec = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Resistencia = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Inspencao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Vl_Impedacia = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Compra = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Sg_Posicao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_Eq_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Potencia_Aparente = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Potencia_Aparente = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Posicao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Potencia_Aparente = New System.Windows.Forms.Label()
        Me.Txt_Sg_Situacao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Potencia_Aparente = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Posicao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Eq_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Eq_Transformador = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Fabricante = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Fabricante = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Lbl_Alimentador = New System.Windows.Forms.Label()
        Me.Txt_Id_Fabricante = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox()
        Me.Lbl_Fabricante = New System.Windows.Forms.Label()
        Me.Lbl_Conjunto_Eletrico = New System.Windows.Forms.Label()
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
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
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        CType(Me.Pbx_Esquema, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Faseamento_Tensao.SuspendLayout()
        Me.Gbx_Dados_Eletricos_Tensao_Nominal.SuspendLayout()
        Me.Gbx_Dados_Eletricos_Fases.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_MCPSE.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Txt_Vl_Impedancia
        '
        Me.Txt_Vl_Impedancia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Impedancia.Location = New System.Drawing.Point(104, 268)
        Me.Txt_Vl_Impedancia.MaxLength = 20
        Me.Txt_Vl_Impedancia.Name = "Txt_Vl_Impedancia"
        Me.Txt_Vl_Impedancia.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Impedancia.TabIndex = 75
        Me.Txt_Vl_Impedancia.Text = "0,00000"
        Me.Txt_Vl_Impedancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Impedancia, "Percentual de impedância")
        '
        'Txt_Vl_Xlt
        '
        Me.Txt_Vl_Xlt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Xlt.Location = New System.Drawing.Point(399, 297)
        Me.Txt_Vl_Xlt.MaxLength = 20
        Me.Txt_Vl_Xlt.Name = "Txt_Vl_Xlt"
        Me.Txt_Vl_Xlt.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Xlt.TabIndex = 85
        Me.Txt_Vl_Xlt.Text = "0,00000"
        Me.Txt_Vl_Xlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Xlt, "Reatância percentual do secundário para o terciário(%)")
        '
        'Txt_Vl_Xht
        '
        Me.Txt_Vl_Xht.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Xht.Location = New System.Drawing.Point(399, 268)
        Me.Txt_Vl_Xht.MaxLength = 20
        Me.Txt_Vl_Xht.Name = "Txt_Vl_Xht"
        Me.Txt_Vl_Xht.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Xht.TabIndex = 83
        Me.Txt_Vl_Xht.Text = "0,00000"
        Me.Txt_Vl_Xht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Xht, "Reatância percentual do primário para o terciário(%)")
        '
        'Txt_Vl_Xhl
        '
        Me.Txt_Vl_Xhl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Xhl.Location = New System.Drawing.Point(399, 239)
        Me.Txt_Vl_Xhl.MaxLength = 20
        Me.Txt_Vl_Xhl.Name = "Txt_Vl_Xhl"
        Me.Txt_Vl_Xhl.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_Xhl.TabIndex = 81
        Me.Txt_Vl_Xhl.Text = "0,00000"
        Me.Txt_Vl_Xhl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_Xhl, "Reatância percentual do primário para o secundário(%)")
        '
        'Txt_Vl_R
        '
        Me.Txt_Vl_R.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_R.Location = New System.Drawing.Point(104, 239)
        Me.Txt_Vl_R.MaxLength = 20
        Me.Txt_Vl_R.Name = "Txt_Vl_R"
        Me.Txt_Vl_R.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Vl_R.TabIndex = 73
        Me.Txt_Vl_R.Text = "0,00000"
        Me.Txt_Vl_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Vl_R, "Resistência percentual na base de potência do transformador (%)")
        '
        'Txt_Pw_Ferro
        '
        Me.Txt_Pw_Ferro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pw_Ferro.Location = New System.Drawing.Point(104, 210)
        Me.Txt_Pw_Ferro.MaxLength = 20
        Me.Txt_Pw_Ferro.Name = "Txt_Pw_Ferro"
        Me.Txt_Pw_Ferro.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pw_Ferro.TabIndex = 71
        Me.Txt_Pw_Ferro.Text = "0,00000"
        Me.Txt_Pw_Ferro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Pw_Ferro, "Resistência percentual na base de potência do transformador (%)")
        '
        'Txt_Pw_Cobre
        '
        Me.Txt_Pw_Cobre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pw_Cobre.Location = New System.Drawing.Point(399, 210)
        Me.Txt_Pw_Cobre.MaxLength = 20
        Me.Txt_Pw_Cobre.Name = "Txt_Pw_Cobre"
        Me.Txt_Pw_Cobre.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Pw_Cobre.TabIndex = 79
        Me.Txt_Pw_Cobre.Text = "0,00000"
        Me.Txt_Pw_Cobre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Pw_Cobre, "Resistência percentual na base de potência do transformador (%)")
        '
        'Txt_Massa
        '
        Me.Txt_Massa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Massa.Location = New System.Drawing.Point(656, 210)
        Me.Txt_Massa.MaxLength = 20
        Me.Txt_Massa.Name = "Txt_Massa"
        Me.Txt_Massa.Size = New System.Drawing.Size(95, 23)
        Me.Txt_Massa.TabIndex = 87
        Me.Txt_Massa.Text = "0,00"
        Me.Txt_Massa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttp_TextoAjuda.SetToolTip(Me.Txt_Massa, "Resistência percentual na base de potência do transformador (%)")
        '
        'Btn_Reg_Ult_Material_Almox
        '
        Me.Btn_Reg_Ult_Material_Almox.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Material_Almox.Location = New System.Drawing.Point(328, 268)
        Me.Btn_Reg_Ult_Material_Almox.Name = "Btn_Reg_Ult_Material_Almox"
        Me.Btn_Reg_Ult_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Material_Almox.TabIndex = 96
        Me.Btn_Reg_Ult_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Material_Almox, "Último Registro do Material no Almox")
        Me.Btn_Reg_Ult_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Eq_Transformador
        '
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador.Name = "Btn_Reg_Ult_Tipo_Eq_Transformador"
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Eq_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Eq_Transformador
        '
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador.Name = "Btn_Reg_Pri_Tipo_Eq_Transformador"
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Eq_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Transformador
        '
        Me.Btn_Reg_Ult_Tipo_Transformador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Transformador.Location = New System.Drawing.Point(330, 239)
        Me.Btn_Reg_Ult_Tipo_Transformador.Name = "Btn_Reg_Ult_Tipo_Transformador"
        Me.Btn_Reg_Ult_Tipo_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Transformador.TabIndex = 86
        Me.Btn_Reg_Ult_Tipo_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Material_Almox
        '
        Me.Btn_Reg_Pri_Material_Almox.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Material_Almox.Location = New System.Drawing.Point(259, 268)
        Me.Btn_Reg_Pri_Material_Almox.Name = "Btn_Reg_Pri_Material_Almox"
        Me.Btn_Reg_Pri_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Material_Almox.TabIndex = 93
        Me.Btn_Reg_Pri_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Material_Almox, "Primeiro Registro do Material no Almox")
        Me.Btn_Reg_Pri_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Eq_Transformador
        '
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador.Name = "Btn_Reg_Prox_Tipo_Eq_Transformador"
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Eq_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Transformador
        '
        Me.Btn_Reg_Pri_Tipo_Transformador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Transformador.Location = New System.Drawing.Point(261, 239)
        Me.Btn_Reg_Pri_Tipo_Transformador.Name = "Btn_Reg_Pri_Tipo_Transformador"
        Me.Btn_Reg_Pri_Tipo_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Transformador.TabIndex = 83
        Me.Btn_Reg_Pri_Tipo_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Material_Almox
        '
        Me.Btn_Reg_Prox_Material_Almox.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Material_Almox.Location = New System.Drawing.Point(305, 268)
        Me.Btn_Reg_Prox_Material_Almox.Name = "Btn_Reg_Prox_Material_Almox"
        Me.Btn_Reg_Prox_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Material_Almox.TabIndex = 95
        Me.Btn_Reg_Prox_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Material_Almox, "Próximo Registro do Material no Almox")
        Me.Btn_Reg_Prox_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Eq_Transformador
        '
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador.Name = "Btn_Reg_Ant_Tipo_Eq_Transformador"
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Eq_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Eq_Transformador
        '
        Me.Btn_Cadastro_Tipo_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Eq_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Eq_Transformador.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Eq_Transformador.Name = "Btn_Cadastro_Tipo_Eq_Transformador"
        Me.Btn_Cadastro_Tipo_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Eq_Transformador.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Eq_Transformador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Eq_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Material_Almox
        '
        Me.Btn_Reg_Ant_Material_Almox.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Material_Almox.Location = New System.Drawing.Point(282, 268)
        Me.Btn_Reg_Ant_Material_Almox.Name = "Btn_Reg_Ant_Material_Almox"
        Me.Btn_Reg_Ant_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Material_Almox.TabIndex = 94
        Me.Btn_Reg_Ant_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Material_Almox, "Registro Anterior do Material no Almox")
        Me.Btn_Reg_Ant_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Transformador
        '
        Me.Btn_Reg_Prox_Tipo_Transformador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Transformador.Location = New System.Drawing.Point(307, 239)
        Me.Btn_Reg_Prox_Tipo_Transformador.Name = "Btn_Reg_Prox_Tipo_Transformador"
        Me.Btn_Reg_Prox_Tipo_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Transformador.TabIndex = 85
        Me.Btn_Reg_Prox_Tipo_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Transformador
        '
        Me.Btn_Reg_Ant_Tipo_Transformador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Transformador.Location = New System.Drawing.Point(284, 239)
        Me.Btn_Reg_Ant_Tipo_Transformador.Name = "Btn_Reg_Ant_Tipo_Transformador"
        Me.Btn_Reg_Ant_Tipo_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Transformador.TabIndex = 84
        Me.Btn_Reg_Ant_Tipo_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Material_Almox
        '
        Me.Btn_Localiza_Material_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Material_Almox.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Material_Almox.Location = New System.Drawing.Point(236, 268)
        Me.Btn_Localiza_Material_Almox.Name = "Btn_Localiza_Material_Almox"
        Me.Btn_Localiza_Material_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Material_Almox.TabIndex = 92
        Me.Btn_Localiza_Material_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Material_Almox, "Localiza o Material no Almox")
        Me.Btn_Localiza_Material_Almox.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Transformador
        '
        Me.Btn_Cadastro_Tipo_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Transformador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Transformador.Location = New System.Drawing.Point(353, 239)
        Me.Btn_Cadastro_Tipo_Transformador.Name = "Btn_Cadastro_Tipo_Transformador"
        Me.Btn_Cadastro_Tipo_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Transformador.TabIndex = 87
        Me.Btn_Cadastro_Tipo_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Transformador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Eq_Transformador
        '
        Me.Btn_Localiza_Tipo_Eq_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Eq_Transformador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Eq_Transformador.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Eq_Transformador.Name = "Btn_Localiza_Tipo_Eq_Transformador"
        Me.Btn_Localiza_Tipo_Eq_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Eq_Transformador.TabIndex = 12
        Me.Btn_Localiza_Tipo_Eq_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Eq_Transformador, "Localiza")
        Me.Btn_Localiza_Tipo_Eq_Transformador.UseVisualStyleBackColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
