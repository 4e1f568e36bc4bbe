Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Bypass = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Bypass = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Bypass = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Bypass = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Bypass = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Bypass = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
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
        Me.Btn_Angulo_Texto = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Texto = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Desenho = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Desenho = New System.Windows.Forms.Button()
        Me.Btn_No_Texto = New System.Windows.Forms.Button()
        Me.Btn_No_Desenho = New System.Windows.Forms.Button()
        Me.Btn_No_Carga = New System.Windows.Forms.Button()
        Me.Btn_No_Fonte = New System.Windows.Forms.Button()
        Me.Chk_Telecomandada = New System.Windows.Forms.CheckBox()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Padrao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Seccionador = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Dependentes = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Flx_Uns_All = New System.Windows.Forms.ToolStripButton()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Lbl_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Lbl_Dt_Desativacao = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Lbl_Nr_Placa = New System.Windows.Forms.Label()
        Me.Txt_Nr_Placa = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Controle = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Sg_Situacao_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Posicao_Estado_Operacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Posicao_Normal_Operacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Unidade = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Grupo_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Tipo_Bypass = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Bypass = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Bypass = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Bypass = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Interrupcao_Assimetrica = New System.Windows.Forms.TextBox()
        Me.Lbl_Interrupcao_Assimetrica = New System.Windows.Forms.Label()
        Me.Txt_Ds_Interrupcao_Assimetrica = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Interrupcao_Assimetrica = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrente = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tipo_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Meio_Isolante = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Lbl_Alimentador = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Conjunto = New System.Windows.Forms.Label()
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage()
        Me.Txt_Texto = New System.Windows.Forms.TextBox()
        Me.Txt_Arquivo_Simbologia = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_2 = New System.Windows.Forms.Label()
        Me.Txt_T_Fixar = New System.Windows.Forms.TextBox()
        Me.Txt_Posicao_2 = New System.Windows.Forms.TextBox()
        Me.Txt_D_Fixar = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Txt_T_Angulo = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel_2 = New System.Windows.Forms.Label()
        Me.Txt_D_Angulo = New System.Windows.Forms.TextBox()
        Me.Txt_C_Nox = New System.Windows.Forms.TextBox()
        Me.Txt_T_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_C_Nox = New System.Windows.Forms.Label()
        Me.Lbl_T_Noy = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Txt_T_Nox = New System.Windows.Forms.TextBox()
        Me.Txt_C_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_T_Nox = New System.Windows.Forms.Label()
        Me.Txt_Id_Ponto_Notavel_2 = New System.Windows.Forms.TextBox()
        Me.Txt_D_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_C_Noy = New System.Windows.Forms.Label()
        Me.Lbl_D_Noy = New System.Windows.Forms.Label()
        Me.Lbl_Posicao_1 = New System.Windows.Forms.Label()
        Me.Txt_D_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_D_Nox = New System.Windows.Forms.Label()
        Me.Txt_Posicao_1 = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel_1 = New System.Windows.Forms.Label()
        Me.Txt_Id_Ponto_Notavel_1 = New System.Windows.Forms.TextBox()
        Me.Txt_F_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_F_Nox = New System.Windows.Forms.Label()
        Me.Lbl_F_Noy = New System.Windows.Forms.Label()
        Me.Txt_F_Noy = New System.Windows.Forms.TextBox()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Controle
        '
        Me.Btn_Reg_Ult_Tipo_Controle.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Controle.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Controle.Name = "Btn_Reg_Ult_Tipo_Controle"
        Me.Btn_Reg_Ult_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Controle.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Controle, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Controle
        '
        Me.Btn_Reg_Pri_Tipo_Controle.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Controle.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Controle.Name = "Btn_Reg_Pri_Tipo_Controle"
        Me.Btn_Reg_Pri_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Controle.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Controle, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Controle
        '
        Me.Btn_Reg_Prox_Tipo_Controle.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Controle.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Controle.Name = "Btn_Reg_Prox_Tipo_Controle"
        Me.Btn_Reg_Prox_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Controle.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Controle, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Controle
        '
        Me.Btn_Reg_Ant_Tipo_Controle.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Controle.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Controle.Name = "Btn_Reg_Ant_Tipo_Controle"
        Me.Btn_Reg_Ant_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Controle.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Controle, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Controle
        '
        Me.Btn_Cadastro_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Controle.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Controle.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Controle.Name = "Btn_Cadastro_Tipo_Controle"
        Me.Btn_Cadastro_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Controle.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Controle, "Cadastro")
        Me.Btn_Cadastro_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Controle
        '
        Me.Btn_Localiza_Tipo_Controle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Controle.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Controle.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Controle.Name = "Btn_Localiza_Tipo_Controle"
        Me.Btn_Localiza_Tipo_Controle.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Controle.TabIndex = 52
        Me.Btn_Localiza_Tipo_Controle.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Controle, "Localiza")
        Me.Btn_Localiza_Tipo_Controle.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Un_Seccionador
        '
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador.Name = "Btn_Reg_Ult_Situacao_Un_Seccionador"
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador.TabIndex = 46
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Un_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Un_Seccionador
        '
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador.Name = "Btn_Reg_Pri_Situacao_Un_Seccionador"
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador.TabIndex = 43
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Un_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Un_Seccionador
        '
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador.Name = "Btn_Reg_Prox_Situacao_Un_Seccionador"
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador.TabIndex = 45
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Un_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Un_Seccionador
        '
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador.Name = "Btn_Reg_Ant_Situacao_Un_Seccionador"
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador.TabIndex = 44
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Un_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Un_Seccionador
        '
        Me.Btn_Cadastro_Situacao_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Un_Seccionador.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Situacao_Un_Seccionador.Name = "Btn_Cadastro_Situacao_Un_Seccionador"
        Me.Btn_Cadastro_Situacao_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Un_Seccionador.TabIndex = 47
        Me.Btn_Cadastro_Situacao_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Un_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Situacao_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Un_Seccionador
        '
        Me.Btn_Localiza_Situacao_Un_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Un_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Un_Seccionador.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Situacao_Un_Seccionador.Name = "Btn_Localiza_Situacao_Un_Seccionador"
        Me.Btn_Localiza_Situacao_Un_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Un_Seccionador.TabIndex = 42
        Me.Btn_Localiza_Situacao_Un_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Un_Seccionador, "Localiza")
        Me.Btn_Localiza_Situacao_Un_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao
        '
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.Name = "Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao"
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao
        '
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.Name = "Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao"
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao
        '
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.Name = "Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao"
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao
        '
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.Name = "Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao"
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Posicao_Estado_Operacao
        '
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.Name = "Btn_Cadastro_Tipo_Posicao_Estado_Operacao"
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Posicao_Estado_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Posicao_Estado_Operacao
        '
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.Name = "Btn_Localiza_Tipo_Posicao_Estado_Operacao"
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.TabIndex = 32
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao, "Localiza")
        Me.Btn_Localiza_Tipo_Posicao_Estado_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao
        '
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.Name = "Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao"
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao
        '
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.Name = "Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao"
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao
        '
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.Name = "Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao"
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao
        '
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.Name = "Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao"
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.TabIndex = 24
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Posicao_Normal_Operacao
        '
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.Name = "Btn_Cadastro_Tipo_Posicao_Normal_Operacao"
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.TabIndex = 27
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Posicao_Normal_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Posicao_Normal_Operacao
        '
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.Name = "Btn_Localiza_Tipo_Posicao_Normal_Operacao"
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.TabIndex = 22
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao, "Localiza")
        Me.Btn_Localiza_Tipo_Posicao_Normal_Operacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Unidade
        '
        Me.Btn_Reg_Ult_Tipo_Unidade.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Unidade.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Unidade.Name = "Btn_Reg_Ult_Tipo_Unidade"
        Me.Btn_Reg_Ult_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Unidade.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Unidade, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Unidade
        '
        Me.Btn_Reg_Pri_Tipo_Unidade.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Unidade.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Unidade.Name = "Btn_Reg_Pri_Tipo_Unidade"
        Me.Btn_Reg_Pri_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Unidade.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Unidade, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Unidade
        '
        Me.Btn_Reg_Prox_Tipo_Unidade.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Unidade.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Unidade.Name = "Btn_Reg_Prox_Tipo_Unidade"
        Me.Btn_Reg_Prox_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Unidade.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Unidade, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Unidade
        '
        Me.Btn_Reg_Ant_Tipo_Unidade.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Unidade.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Unidade.Name = "Btn_Reg_Ant_Tipo_Unidade"
        Me.Btn_Reg_Ant_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Unidade.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Unidade, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Unidade
        '
        Me.Btn_Cadastro_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Unidade.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Unidade.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Unidade.Name = "Btn_Cadastro_Tipo_Unidade"
        Me.Btn_Cadastro_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Unidade.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Unidade, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Unidade
        '
        Me.Btn_Localiza_Tipo_Unidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Unidade.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Unidade.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Unidade.Name = "Btn_Localiza_Tipo_Unidade"
        Me.Btn_Localiza_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Unidade.TabIndex = 12
        Me.Btn_Localiza_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Unidade, "Localiza")
        Me.Btn_Localiza_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ult_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Grupo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Name = "Btn_Reg_Pri_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Grupo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Name = "Btn_Reg_Prox_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Grupo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ant_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Grupo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Grupo_Tensao
        '
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Name = "Btn_Cadastro_Tipo_Grupo_Tensao"
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Grupo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Grupo_Tensao
        '
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Name = "Btn_Localiza_Tipo_Grupo_Tensao"
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Grupo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Bypass
        '
        Me.Btn_Reg_Ult_Tipo_Bypass.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Bypass.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Tipo_Bypass.Name = "Btn_Reg_Ult_Tipo_Bypass"
        Me.Btn_Reg_Ult_Tipo_Bypass.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Bypass.TabIndex = 66
        Me.Btn_Reg_Ult_Tipo_Bypass.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Bypass, "Último Registro ")
        Me.Btn_Reg_Ult_Tipo_Bypass.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Bypass
        '
        Me.Btn_Reg_Pri_Tipo_Bypass.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Bypass.Location = New System.Drawing.Point(261, 181)
        Me.Btn_Reg_Pri_Tipo_Bypass.Name = "Btn_Reg_Pri_Tipo_Bypass"
        Me.Btn_Reg_Pri_Tipo_Bypass.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Bypass.TabIndex = 63
        Me.Btn_Reg_Pri_Tipo_Bypass.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Bypass, "Primeiro Registro ")
        Me.Btn_Reg_Pri_Tipo_Bypass.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Bypass
        '
        Me.Btn_Reg_Prox_Tipo_Bypass.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Bypass.Location = New System.Drawing.Point(307, 181)
        Me.Btn_Reg_Prox_Tipo_Bypass.Name = "Btn_Reg_Prox_Tipo_Bypass"
        Me.Btn_Reg_Prox_Tipo_Bypass.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Bypass.TabIndex = 65
        Me.Btn_Reg_Prox_Tipo_Bypass.TabStop = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub

End Class
