Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip
        Me.Tsp_Barra_Opcoes_Tsb_Novo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Localizar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Anterior = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Proximo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel
        Me.Tcl_Dados = New System.Windows.Forms.TabControl
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage
        Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Posto_Horario = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Posto_Horario = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Posto_Horario = New System.Windows.Forms.Button
        Me.Txt_Id_Situacao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Btn_Cadastro_Situacao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Posto_Horario = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Situacao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Situacao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Posto_Horario = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Situacao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Txt_Sg_Tipo_Posto_Horario = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Pri_Situacao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento = New System.Windows.Forms.Button
        Me.Btn_Localiza_Situacao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Lbl_Tipo_Posto_Horario = New System.Windows.Forms.Label
        Me.Lbl_Posicao_Un_Consumidor = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Posto_Horario = New System.Windows.Forms.TextBox
        Me.Btn_Cadastro_Posicao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Sistema_Atendimento = New System.Windows.Forms.Button
        Me.Txt_Id_Posicao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Posto_Horario = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Posicao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Txt_Id_Tipo_Posto_Horario = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Posicao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Sistema_Atendimento = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Prox_Posicao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Lbl_Tipo_Grupo_Tarifario = New System.Windows.Forms.Label
        Me.Txt_Ds_Posicao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Id_Tipo_Sistema_Atendimento = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Ant_Posicao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Lbl_Tipo_Sistema_Atendimento = New System.Windows.Forms.Label
        Me.Lbl_Situacao_Un_Consumidor = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Grupo_Tarifario = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Pri_Posicao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Localiza_Tipo_Sistema_Atendimento = New System.Windows.Forms.Button
        Me.Btn_Localiza_Posicao_Un_Consumidor = New System.Windows.Forms.Button
        Me.Txt_Sg_Tipo_Grupo_Tarifario = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Situacao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Sistema_Atendimento = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Situacao_Un_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Grupo_Tarifario = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Grupo_Tarifario = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Grupo_Tarifario = New System.Windows.Forms.Button
        Me.Lbl_Tipo_Classe_Sub = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Classe_Sub = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Classe_Sub = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Classe_Sub = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Classe_Sub = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Classe_Sub = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Classe_Sub = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Classe_Sub = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Classe_Sub = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Classe_Sub = New System.Windows.Forms.Button
        Me.Lbl_Tipo_Classe = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Classe = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Classe = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Classe = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Classe = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Classe = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Classe = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Classe = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Classe = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Classe = New System.Windows.Forms.Button
        Me.Lbl_Tipo_Unidade_Consumidor = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Unidade_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Unidade_Consumidor = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Unidade_Consumidor = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Unidade_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Unidade_Consumidor = New System.Windows.Forms.Button
        Me.Lbl_Tipo_Grupo_Tensao = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Grupo_Tensao = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Grupo_Tensao = New System.Windows.Forms.Button
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage
        Me.Chk_Vip_Comercial = New System.Windows.Forms.CheckBox
        Me.Lbl_Tipo_Fase_Conexao = New System.Windows.Forms.Label
        Me.Chk_Vip_Tecnico = New System.Windows.Forms.CheckBox
        Me.Txt_Sg_Tipo_Vip = New System.Windows.Forms.TextBox
        Me.Txt_Id_Un_Seccionador = New System.Windows.Forms.TextBox
        Me.Txt_Id_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Un_Seccionador = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Vip = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox
        Me.Lbl_Un_Transformador = New System.Windows.Forms.Label
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Tensao = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Vip = New System.Windows.Forms.TextBox
        Me.Lbl_Un_Seccionador = New System.Windows.Forms.Label
        Me.Txt_Id_Tipo_Tensao = New System.Windows.Forms.TextBox
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox
        Me.Txt_Id_Tipo_Vip = New System.Windows.Forms.TextBox
        Me.Txt_Vl_Tipo_Tensao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox
        Me.Btn_Cadastro_Tipo_Tensao = New System.Windows.Forms.Button
        Me.Txt_In_Un_Seccionador = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Tipo_Tensao = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Vip = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Tensao = New System.Windows.Forms.Button
        Me.Lbl_Regiao = New System.Windows.Forms.Label
        Me.Btn_Localiza_Tipo_Fase_Conexao = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Vip = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Tensao = New System.Windows.Forms.Button
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Pri_Tipo_Fase_Conexao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Vip = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Tensao = New System.Windows.Forms.Button
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Ant_Tipo_Fase_Conexao = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Vip = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Tensao = New System.Windows.Forms.Button
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Prox_Tipo_Fase_Conexao = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Vip = New System.Windows.Forms.Button
        Me.Btn_Localiza_Tipo_Tensao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Un_Seccionador = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Fase_Conexao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Tipo_Vip = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Fase_Conexao = New System.Windows.Forms.Button
        Me.Lbl_Alimentador = New System.Windows.Forms.Label
        Me.Btn_Reg_Pri_Un_Seccionador = New System.Windows.Forms.Button
        Me.Txt_Id_Alimentador = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Prox_Un_Seccionador = New System.Windows.Forms.Button
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Ant_Un_Seccionador = New System.Windows.Forms.Button
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox
        Me.Btn_Cadastro_Un_Seccionador = New System.Windows.Forms.Button
        Me.Lbl_Conjunto_Eletrico = New System.Windows.Forms.Label
        Me.Btn_Localiza_Un_Seccionador = New System.Windows.Forms.Button
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox
        Me.Lbl_Subestacao = New System.Windows.Forms.Label
        Me.Txt_Id_Subestacao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Subestacao = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Subestacao = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Un_Transformador = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Un_Transformador = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Un_Transformador = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Un_Transformador = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Un_Transformador = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Un_Transformador = New System.Windows.Forms.Button
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button
        Me.Btn_Localiza_Alimentador = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Alimentador = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Alimentador = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Alimentador = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Alimentador = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Alimentador = New System.Windows.Forms.Button
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Conjunto_Eletrico = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Conjunto_Eletrico = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Conjunto_Eletrico = New System.Windows.Forms.Button
        Me.Btn_Localiza_Subestacao = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Subestacao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Subestacao = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Subestacao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Subestacao = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Subestacao = New System.Windows.Forms.Button
        Me.Tcl_Dados_Tpg_Logradouro = New System.Windows.Forms.TabPage
        Me.Lbl_Cep_Uf = New System.Windows.Forms.Label
        Me.Txt_Id_Cep_Uf = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Cep_Uf = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Uf = New System.Windows.Forms.TextBox
        Me.Lbl_Cep_Cidade = New System.Windows.Forms.Label
        Me.Txt_Id_Cep_Cidade = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Cidade = New System.Windows.Forms.TextBox
        Me.Lbl_Cep_Distrito = New System.Windows.Forms.Label
        Me.Txt_Id_Cep_Distrito = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Distrito = New System.Windows.Forms.TextBox
        Me.Lbl_Cep_Bairro = New System.Windows.Forms.Label
        Me.Txt_Id_Cep_Bairro = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Bairro = New System.Windows.Forms.TextBox
        Me.Lbl_Cep_Logradouro = New System.Windows.Forms.Label
        Me.Txt_Id_Cep_Logradouro = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Cep_Logradouro = New System.Windows.Forms.TextBox
        Me.Txt_Nr_Endereco = New System.Windows.Forms.TextBox
        Me.Lbl_Numero_Logradouro = New System.Windows.Forms.Label
        Me.Txt_Complemento_Endereco = New System.Windows.Forms.TextBox
        Me.Lbl_Complemento_Logradouro = New System.Windows.Forms.Label
        Me.Btn_Localiza_Cep_Uf = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Cep_Uf = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Cep_Uf = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Cep_Uf = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Cep_Uf = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Cep_Uf = New System.Windows.Forms.Button
        Me.Btn_Localiza_Cep_Cidade = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Cep_Cidade = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Cep_Cidade = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Cep_Cidade = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Cep_Cidade = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Cep_Cidade = New System.Windows.Forms.Button
        Me.Btn_Localiza_Cep_Distrito = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Cep_Distrito = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Cep_Distrito = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Cep_Distrito = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Cep_Distrito = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Cep_Distrito = New System.Windows.Forms.Button
        Me.Btn_Localiza_Cep_Bairro = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Cep_Bairro = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Cep_Bairro = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Cep_Bairro = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Cep_Bairro = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Cep_Bairro = New System.Windows.Forms.Button
        Me.Btn_Localiza_Cep_Logradouro = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Cep_Logradouro = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Cep_Logradouro = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Cep_Logradouro = New System.Windows.Forms.Button
        Me.Btn_Reg_Ult_Cep_Logradouro = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Cep_Logradouro = New System.Windows.Forms.Button
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage
        Me.Txt_Arquivo_Simbologia = New System.Windows.Forms.TextBox
        Me.Txt_Distancia = New System.Windows.Forms.TextBox
        Me.Lbl_Distancia = New System.Windows.Forms.Label
        Me.Dtp_Dt_Corte = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Dt_Corte = New System.Windows.Forms.Label
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Dt_Desativacao = New System.Windows.Forms.Label
        Me.Dtp_Dt_Desligamento = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Dt_Desligamento = New System.Windows.Forms.Label
        Me.Lbl_Posicao = New System.Windows.Forms.Label
        Me.Txt_Posicao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Ponto_Notavel = New System.Windows.Forms.TextBox
        Me.Lbl_Ponto_Notavel = New System.Windows.Forms.Label
        Me.Txt_Ds_Ponto_Notavel = New System.Windows.Forms.TextBox
        Me.Txt_Id_Ponto_Notavel = New System.Windows.Forms.TextBox
        Me.Txt_T_Fixar = New System.Windows.Forms.TextBox
        Me.Txt_D_Fixar = New System.Windows.Forms.TextBox
        Me.Txt_T_Angulo = New System.Windows.Forms.TextBox
        Me.Txt_D_Angulo = New System.Windows.Forms.TextBox
        Me.Txt_T_Noy = New System.Windows.Forms.TextBox
        Me.Lbl_T_Noy = New System.Windows.Forms.Label
        Me.Txt_T_Nox = New System.Windows.Forms.TextBox
        Me.Lbl_T_Nox = New System.Windows.Forms.Label
        Me.Txt_D_Noy = New System.Windows.Forms.TextBox
        Me.Lbl_D_Noy = New System.Windows.Forms.Label
        Me.Txt_D_Nox = New System.Windows.Forms.TextBox
        Me.Lbl_D_Nox = New System.Windows.Forms.Label
        Me.Txt_F_Noy = New System.Windows.Forms.TextBox
        Me.Lbl_F_Noy = New System.Windows.Forms.Label
        Me.Txt_F_Nox = New System.Windows.Forms.TextBox
        Me.Lbl_F_Nox = New System.Windows.Forms.Label
        Me.Btn_Angulo_Texto = New System.Windows.Forms.Button
        Me.Btn_Fixar_Texto = New System.Windows.Forms.Button
        Me.Btn_Angulo_Desenho = New System.Windows.Forms.Button
        Me.Btn_Fixar_Desenho = New System.Windows.Forms.Button
        Me.Btn_No_Fonte = New System.Windows.Forms.Button
        Me.Btn_No_Texto = New System.Windows.Forms.Button
        Me.Btn_No_Desenho = New System.Windows.Forms.Button
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor = New System.Windows.Forms.TabPage
        Me.Btn_Remove_Eq_Medidor = New System.Windows.Forms.Button
        Me.Btn_Remove_Ramal_Ligacao = New System.Windows.Forms.Button
        Me.Pnl_Dados_Eq_Medidor = New System.Windows.Forms.Panel
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox
        Me.Pnl_Dados_Ramal_Ligacao = New System.Windows.Forms.Panel
        Me.Lbl_Material_Almox_Neutro = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox_Neutro = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox_Neutro = New System.Windows.Forms.TextBox
        Me.Lbl_Material_Almox_Fase = New System.Windows.Forms.Label
        Me.Txt_Ds_Material_Almox_Fase = New System.Windows.Forms.TextBox
        Me.Txt_Id_Material_Almox_Fase = New System.Windows.Forms.TextBox
        Me.Txt_Qtd_Uc = New System.Windows.Forms.TextBox
        Me.Txt_Vl_Total_Comprimento = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox
        Me.Lbl_Proprietario = New System.Windows.Forms.Label
        Me.Txt_Vl_Comprimento = New System.Windows.Forms.TextBox
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox
        Me.Txt_Qt_Fios = New System.Windows.Forms.TextBox
        Me.Lbl_Qtd_Uc = New System.Windows.Forms.Label
        Me.Lbl_Vl_Total_Comprimento = New System.Windows.Forms.Label
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label
        Me.Lbl_Vl_Comprimento = New System.Windows.Forms.Label
        Me.Lbl_Qt_Fios = New System.Windows.Forms.Label
        Me.Txt_Sg_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Lbl_Eq_Medidor = New System.Windows.Forms.Label
        Me.Txt_Ds_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Txt_Id_Eq_Medidor = New System.Windows.Forms.TextBox
        Me.Btn_Reg_Ult_Tipo_Padrao_Medicao = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Tipo_Padrao_Medicao = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Tipo_Padrao_Medicao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Tipo_Padrao_Medicao = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Tipo_Padrao_Medicao = New System.Windows.Forms.Button
        Me.Txt_Sg_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox
        Me.Lbl_Tipo_Padrao_Medicao = New System.Windows.Forms.Label
        Me.Txt_Ds_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Tipo_Padrao_Medicao = New System.Windows.Forms.Button
        Me.Txt_Id_Tipo_Padrao_Medicao = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Lbl_Ramal_Ligacao = New System.Windows.Forms.Label
        Me.Txt_Ds_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Txt_Id_Ramal_Ligacao = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Ramal_Ligacao = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Ramal_Ligacao = New System.Windows.Forms.Button
        Me.Btn_Ramal_Ligacao_Dmv = New System.Windows.Forms.Button
        Me.Btn_Ramal_Ligacao_Desagrupa_Dmv = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Eq_Medidor = New System.Windows.Forms.Button
        Me.Btn_Eq_Medidor_Dmv = New System.Windows.Forms.Button
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp = New System.Windows.Forms.TabPage
        Me.Btn_Reg_Ult_Conjunto_Medicao = New System.Windows.Forms.Button
        Me.Btn_Reg_Pri_Conjunto_Medicao = New System.Windows.Forms.Button
        Me.Btn_Reg_Prox_Conjunto_Medicao = New System.Windows.Forms.Button
        Me.Btn_Reg_Ant_Conjunto_Medicao = New System.Windows.Forms.Button
        Me.Btn_Cadastro_Conjunto_Medicao = New System.Windows.Forms.Button
        Me.Txt_Sg_Conjunto_Medicao = New System.Windows.Forms.TextBox
        Me.Lbl_Conjunto_Medicao = New System.Windows.Forms.Label
        Me.Txt_Ds_Conjunto_Medicao = New System.Windows.Forms.TextBox
        Me.Txt_Id_Conjunto_Medicao = New System.Windows.Forms.TextBox
        Me.Btn_Localiza_Conjunto_Medicao = New System.Windows.Forms.Button
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox
        Me.Dtp_Dt_Conexao = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Dt_Conexao = New System.Windows.Forms.Label
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox
        Me.Txt_Zlc = New System.Windows.Forms.TextBox
        Me.Dtp_Dt_Ligacao = New System.Windows.Forms.DateTimePicker
        Me.Lbl_Dt_Ligacao = New System.Windows.Forms.Label
        Me.Txt_Id_Uc = New System.Windows.Forms.TextBox
        Me.Txt_Conta = New System.Windows.Forms.TextBox
        Me.Txt_Livro = New System.Windows.Forms.TextBox
        Me.Lbl_Id_Uc = New System.Windows.Forms.Label
        Me.Txt_Zona = New System.Windows.Forms.TextBox
        Me.Lbl_Zona = New System.Windows.Forms.Label
        Me.Txt_Rota = New System.Windows.Forms.TextBox
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox
        Me.Txt_Descricao = New System.Windows.Forms.TextBox
        Me.Lbl_Rota = New System.Windows.Forms.Label
        Me.Lbl_Descricao = New System.Windows.Forms.Label
        Me.Txt_Id = New System.Windows.Forms.TextBox
        Me.Lbl_Id = New System.Windows.Forms.Label
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Logradouro.SuspendLayout()
        Me.Tcl_Dados_Tpg_Coordenadas.SuspendLayout()
        Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor.SuspendLayout()
        Me.Pnl_Dados_Eq_Medidor.SuspendLayout()
        Me.Pnl_Dados_Ramal_Ligacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tsb_Atualizar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(973, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Novo.ToolTipText = "Novo (Alt + N ou F2)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ToolTipText = "Salvar (Alt + S ou F6)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ToolTipText = "Excluir (Alt + E ou F8)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.ToolTipText = "Imprimir (Alt + I ou F7)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.ToolTipText = "Localizar (Alt + L ou F3)"
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.ToolTipText = "Primeiro (CTRL + Seta Cima)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.ToolTipText = "Anterior (CTRL + Seta Esqueda)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.ToolTipText = "Próximo (CTRL + Seta Direita)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.ToolTipText = "Último (CTRL + Seta Baixo)"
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
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ToolTipText = "Fechar (Alt + F ou ESC)"
        '
        'Tsp_Barra_Opcoes_Tsb_Atualizar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Image = My.Resources.Resources.Refresh32x32
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Name = "Tsp_Barra_Opcoes_Tsb_Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Size = New System.Drawing.Size(57, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.Text = "&Atualizar"
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar.ToolTipText = "Atualizar (Alt + A ou F5)"
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 469)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(973, 22)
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
        'Tcl_Dados
        '
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Principal)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Localizacao)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Logradouro)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Coordenadas)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor)
        Me.Tcl_Dados.Controls.Add(Me.Tcl_Dados_Tpg_Conjunto_Medicao_Tc_Tp)
        Me.Tcl_Dados.Location = New System.Drawing.Point(9, 170)
        Me.Tcl_Dados.MinimumSize = New System.Drawing.Size(954, 297)
        Me.Tcl_Dados.Name = "Tcl_Dados"
        Me.Tcl_Dados.SelectedIndex = 0
        Me.Tcl_Dados.Size = New System.Drawing.Size(954, 297)
        Me.Tcl_Dados.TabIndex = 2
        '
        'Tcl_Dados_Tpg_Principal
        '
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Posto_Horario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Posicao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Sistema_Atendimento)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Situacao_Un_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Grupo_Tarifario)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Classe_Sub)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Classe)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Unidade_Consumidor)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Lbl_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Id_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Sg_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Txt_Ds_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Localiza_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Pri_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ant_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Prox_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Reg_Ult_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Controls.Add(Me.Btn_Cadastro_Tipo_Grupo_Tensao)
        Me.Tcl_Dados_Tpg_Principal.Location = New System.Drawing.Point(4, 24)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
