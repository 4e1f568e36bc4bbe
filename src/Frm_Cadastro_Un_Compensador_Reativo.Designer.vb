Partial Class Frm_Cadastro_Un_Compensador_Reativo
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
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Unidade_Seccionador = New System.Windows.Forms.Button()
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
        Me.Chk_Banco_Compensador = New System.Windows.Forms.CheckBox()
        Me.Btn_Reg_Ult_Tipo_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Fase_Conexao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Potencia_Reativa = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Potencia_Reativa = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Potencia_Reativa = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Potencia_Reativa = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Potencia_Reativa = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Potencia_Reativa = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Texto = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Texto = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Desenho = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Desenho = New System.Windows.Forms.Button()
        Me.Btn_No_Fonte = New System.Windows.Forms.Button()
        Me.Btn_No_Texto = New System.Windows.Forms.Button()
        Me.Btn_No_Desenho = New System.Windows.Forms.Button()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Lbl_Dt_Desativacao = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Lbl_Nr_Placa = New System.Windows.Forms.Label()
        Me.Txt_Nr_Placa = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Tipo_Compensador_Reativo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Controle = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.Label()
        Me.Txt_Sg_Situacao_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Unidade_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Unidade_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Unidade_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Unidade_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Unidade = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Grupo_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Potencia_Reativa = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Potencia_Reativa = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Potencia_Reativa = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Potencia_Reativa = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Lbl_Alimentador = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Lbl_Conjunto = New System.Windows.Forms.Label()
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Subestacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage()
        Me.Lbl_Posicao = New System.Windows.Forms.Label()
        Me.Txt_Posicao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Lbl_Ponto_Notavel = New System.Windows.Forms.Label()
        Me.Txt_Ds_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_T_Fixar = New System.Windows.Forms.TextBox()
        Me.Txt_D_Fixar = New System.Windows.Forms.TextBox()
        Me.Txt_T_Angulo = New System.Windows.Forms.TextBox()
        Me.Txt_D_Angulo = New System.Windows.Forms.TextBox()
        Me.Txt_T_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_T_Noy = New System.Windows.Forms.Label()
        Me.Txt_T_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_T_Nox = New System.Windows.Forms.Label()
        Me.Txt_D_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_D_Noy = New System.Windows.Forms.Label()
        Me.Txt_D_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_D_Nox = New System.Windows.Forms.Label()
        Me.Txt_F_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_F_Noy = New System.Windows.Forms.Label()
        Me.Txt_F_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_F_Nox = New System.Windows.Forms.Label()
        Me.Txt_Texto = New System.Windows.Forms.TextBox()
        Me.Txt_Arquivo_Simbologia = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tss_Separator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator5, Me.Tsp_Barra_Opcoes_Tsb_Padrao, Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo, Me.Tsp_Barra_Opcoes_Tss_Separator6, Me.Tsp_Barra_Opcoes_Tsb_Atualizar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(972, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 0
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Novo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Image = Global.Falcon_Cad.My.Resources.Resources.add
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Name = "Tsp_Barra_Opcoes_Tsb_Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Size = New System.Drawing.Size(40, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Text = "&Novo"
        Me.Tsp_Barra_Opcoes_Tsb_Novo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ToolTipText = "Novo (Alt + N ou F2)"
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = Global.Falcon_Cad.My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ToolTipText = "Salvar (Alt + S ou F6)"
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = False
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = Global.Falcon_Cad.My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ToolTipText = "Excluir (Alt + E ou F8)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Localizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Image = Global.Falcon_Cad.My.Resources.Resources.search
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Name = "Tsp_Barra_Opcoes_Tsb_Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text = "&Localizar"
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ToolTipText = "Localizar (Alt + L ou F3)"
        '
        'Tsp_Barra_Opcoes_Tsb_Imprimir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Image = Global.Falcon_Cad.My.Resources.Resources.Impressora32x32
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Name = "Tsp_Barra_Opcoes_Tsb_Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Text = "&Imprimir"
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ToolTipText = "Imprimir (Alt + I ou F7)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Primeiro
        '
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro32x32
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Name = "Tsp_Barra_Opcoes_Tsb_Primeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Text = "P&rimeiro"
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ToolTipText = "Primeiro (CTRL + Seta Cima)"
        '
        'Tsp_Barra_Opcoes_Tsb_Anterior
        '
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior32x32
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Name = "Tsp_Barra_Opcoes_Tsb_Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Text = "&Anterior"
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ToolTipText = "Anterior (CTRL + Seta Esqueda)"
        '
        'Tsp_Barra_Opcoes_Tsb_Proximo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Name = "Tsp_Barra_Opcoes_Tsb_Proximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Text = "Pró&ximo"
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ToolTipText = "Próximo (CTRL + Seta Direita)"
        '
        'Tsp_Barra_Opcoes_Tsb_Ultimo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo32x32
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Name = "Tsp_Barra_Opcoes_Tsb_Ultimo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Size = New System.Drawing.Size(36, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Text = "Úl&timo"
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ToolTipText = "Último (CTRL + Seta Baixo)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = Global.Falcon_Cad.My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ToolTipText = "Fechar (Alt + F ou ESC)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator4
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Name = "Tsp_Barra_Opcoes_Tss_Separator4"
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Size = New System.Drawing.Size(6, 54)
        '
        'Tsp_Barra_Opcoes_Tsb_Padrao
        '
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Image = Global.Falcon_Cad.My.Resources.Resources.start32x32
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Name = "Tsp_Barra_Opcoes_Tsb_Padrao"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Size = New System.Drawing.Size(48, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Text = "Padrão"
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.ToolTipText = "Padrão  (Alt + P ou F10)"
        '
        'Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo
        '
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.Image = Global.Falcon_Cad.My.Resources.Resources.Capacitor32x32
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.Name = "Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo"
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.Size = New System.Drawing.Size(82, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.Text = "Equipamento"
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo.ToolTipText = "Compensadores"
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 415)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(972, 22)
        Me.Sts_Barra_Situacao.TabIndex = 3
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
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Un_Transformador
        '
        Me.Btn_Reg_Ult_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Un_Transformador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Un_Transformador.Name = "Btn_Reg_Ult_Un_Transformador"
        Me.Btn_Reg_Ult_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Un_Transformador.TabIndex = 36
        Me.Btn_Reg_Ult_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Un_Transformador, "Último Registro")
        Me.Btn_Reg_Ult_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Un_Transformador
        '
        Me.Btn_Reg_Pri_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Un_Transformador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Un_Transformador.Name = "Btn_Reg_Pri_Un_Transformador"
        Me.Btn_Reg_Pri_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Un_Transformador.TabIndex = 33
        Me.Btn_Reg_Pri_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Un_Transformador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Un_Transformador
        '
        Me.Btn_Reg_Prox_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Un_Transformador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Un_Transformador.Name = "Btn_Reg_Prox_Un_Transformador"
        Me.Btn_Reg_Prox_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Un_Transformador.TabIndex = 35
        Me.Btn_Reg_Prox_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Un_Transformador, "Próximo Registro")
        Me.Btn_Reg_Prox_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Un_Transformador
        '
        Me.Btn_Reg_Ant_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Un_Transformador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Un_Transformador.Name = "Btn_Reg_Ant_Un_Transformador"
        Me.Btn_Reg_Ant_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Un_Transformador.TabIndex = 34
        Me.Btn_Reg_Ant_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Un_Transformador, "Registro Anterior")
        Me.Btn_Reg_Ant_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Un_Transformador
        '
        Me.Btn_Cadastro_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Un_Transformador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Un_Transformador.Name = "Btn_Cadastro_Un_Transformador"
        Me.Btn_Cadastro_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Un_Transformador.TabIndex = 37
        Me.Btn_Cadastro_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Un_Transformador, "Chama Cadastro")
        Me.Btn_Cadastro_Un_Transformador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Un_Transformador
        '
        Me.Btn_Localiza_Un_Transformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Un_Transformador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Un_Transformador.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Un_Transformador.Name = "Btn_Localiza_Un_Transformador"
        Me.Btn_Localiza_Un_Transformador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Un_Transformador.TabIndex = 32
        Me.Btn_Localiza_Un_Transformador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Un_Transformador, "Localiza")
        Me.Btn_Localiza_Un_Transformador.UseVisualStyleBackColor = True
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
        'Btn_Reg_Ult_Situacao_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.Name = "Btn_Reg_Ult_Situacao_Un_Compensador_Reativo"
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.TabIndex = 46
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.Name = "Btn_Reg_Pri_Situacao_Un_Compensador_Reativo"
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.TabIndex = 43
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.Name = "Btn_Reg_Prox_Situacao_Un_Compensador_Reativo"
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.TabIndex = 45
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Un_Compensador_Reativo
        '
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.Name = "Btn_Reg_Ant_Situacao_Un_Compensador_Reativo"
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.TabIndex = 44
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Un_Compensador_Reativo
        '
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.Name = "Btn_Cadastro_Situacao_Un_Compensador_Reativo"
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.TabIndex = 47
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo, "Cadastro")
        Me.Btn_Cadastro_Situacao_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Un_Compensador_Reativo
        '
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.Name = "Btn_Localiza_Situacao_Un_Compensador_Reativo"
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.TabIndex = 42
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Un_Compensador_Reativo, "Localiza")
        Me.Btn_Localiza_Situacao_Un_Compensador_Reativo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Unidade_Seccionador
        '
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador.Name = "Btn_Reg_Ult_Tipo_Unidade_Seccionador"
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador.TabIndex = 36
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Unidade_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Unidade_Seccionador
        '
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador.Name = "Btn_Reg_Pri_Tipo_Unidade_Seccionador"
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador.TabIndex = 33
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Unidade_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Unidade_Seccionador
        '
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador.Name = "Btn_Reg_Prox_Tipo_Unidade_Seccionador"
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador.TabIndex = 35
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Unidade_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Unidade_Seccionador
        '
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador.Name = "Btn_Reg_Ant_Tipo_Unidade_Seccionador"
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador.TabIndex = 34
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Unidade_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Unidade_Seccionador
        '
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.Name = "Btn_Cadastro_Tipo_Unidade_Seccionador"
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.TabIndex = 37
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Unidade_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Unidade_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Unidade_Seccionador
        '
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Unidade_Seccionador.Location = New System.Drawing.Point(238, 94)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
