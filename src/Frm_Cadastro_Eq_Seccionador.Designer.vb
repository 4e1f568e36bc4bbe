Partial Class Frm_Cadastro_Eq_Seccionador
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
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Localiza_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Interrupcao_Assimetrica = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Seccionador = New System.Windows.Forms.Button()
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
        Me.Btn_Reg_Ult_Posicao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Posicao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Posicao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Posicao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Posicao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Posicao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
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
        Me.Btn_Reg_Ult_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Transformador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Compensador_Reativo = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Un_Regulador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Un_Regulador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Un_Regulador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Un_Regulador = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Un_Regulador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Un_Regulador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Controle = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Material_Almox = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Refresh_Mcpse = New System.Windows.Forms.Button()
        Me.Txt_Tempo_Religamento = New System.Windows.Forms.TextBox()
        Me.Chk_Abertura_Carga = New System.Windows.Forms.CheckBox()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Controle = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Controle = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Interrupcao_Assimetrica = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Relacao_Corrente = New System.Windows.Forms.TextBox()
        Me.Lbl_Interrupcao_Assimetrica = New System.Windows.Forms.Label()
        Me.Txt_Ds_Interrupcao_Assimetrica = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Relacao_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Interrupcao_Assimetrica = New System.Windows.Forms.TextBox()
        Me.Lbl_Relacao_Corrente = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Corrente = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Eq_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Faseamento = New System.Windows.Forms.TabPage()
        Me.Dtp_Dt_Retirado = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Retirado = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Manutencao = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fases = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Manutencao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Movimentacao = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fases = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Movimentacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Inspencao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Compra = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Compra = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Fabricacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Fabricacao = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Inspencao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fases_Polos = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Fase_Conexao = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Fases_Polos = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Fase_Conexao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Lbl_Tempo_Religamento = New System.Windows.Forms.Label()
        Me.Txt_Sg_Posicao_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Posicao_Eq_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Id_Situacao_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Posicao_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Posicao_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Eq_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Sg_Situacao_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Capacidade_Interrupcao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Capacidade_Elo_Fusivel = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Meio_Isolante = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Lbl_Numero_Serie = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Modelo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Nr_Serie = New System.Windows.Forms.TextBox()
        Me.Txt_Modelo = New System.Windows.Forms.TextBox()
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
        Me.Tcl_Dados_Tpg_Instalacao = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Regulador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Regulador = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Compensador_Reativo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Compensador_Reativo = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Transformador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Transformador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Un_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_In_Un_Seccionador = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Local_Eq_Seccionador = New System.Windows.Forms.TextBox()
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
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Faseamento.SuspendLayout()
        Me.Tcl_Dados_Tpg_Outros.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Instalacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_MCPSE.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 417)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(969, 22)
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
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Novo, Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tss_Separator1, Me.Tsp_Barra_Opcoes_Tsb_Localizar, Me.Tsp_Barra_Opcoes_Tsb_Imprimir, Me.Tsp_Barra_Opcoes_Tss_Separator2, Me.Tsp_Barra_Opcoes_Tsb_Primeiro, Me.Tsp_Barra_Opcoes_Tsb_Anterior, Me.Tsp_Barra_Opcoes_Tsb_Proximo, Me.Tsp_Barra_Opcoes_Tsb_Ultimo, Me.Tsp_Barra_Opcoes_Tss_Separator3, Me.Tsp_Barra_Opcoes_Tsb_Fechar, Me.Tsp_Barra_Opcoes_Tss_Separator4, Me.Tsp_Barra_Opcoes_Tsb_Padrao})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(969, 54)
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
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Localiza_Relacao_Corrente
        '
        Me.Btn_Localiza_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Relacao_Corrente.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Relacao_Corrente.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Relacao_Corrente.Name = "Btn_Localiza_Relacao_Corrente"
        Me.Btn_Localiza_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Relacao_Corrente.TabIndex = 42
        Me.Btn_Localiza_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Relacao_Corrente, "Localiza")
        Me.Btn_Localiza_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Seccionador
        '
        Me.Btn_Reg_Ult_Tipo_Seccionador.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Seccionador.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Seccionador.Name = "Btn_Reg_Ult_Tipo_Seccionador"
        Me.Btn_Reg_Ult_Tipo_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Seccionador.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Seccionador, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Seccionador
        '
        Me.Btn_Reg_Pri_Tipo_Seccionador.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Seccionador.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Seccionador.Name = "Btn_Reg_Pri_Tipo_Seccionador"
        Me.Btn_Reg_Pri_Tipo_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Seccionador.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Seccionador, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Seccionador
        '
        Me.Btn_Reg_Prox_Tipo_Seccionador.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Seccionador.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Seccionador.Name = "Btn_Reg_Prox_Tipo_Seccionador"
        Me.Btn_Reg_Prox_Tipo_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Seccionador.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Seccionador, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Seccionador
        '
        Me.Btn_Reg_Ant_Tipo_Seccionador.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Seccionador.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Seccionador.Name = "Btn_Reg_Ant_Tipo_Seccionador"
        Me.Btn_Reg_Ant_Tipo_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Seccionador.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Seccionador, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Seccionador
        '
        Me.Btn_Cadastro_Tipo_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Seccionador.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Seccionador.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Seccionador.Name = "Btn_Cadastro_Tipo_Seccionador"
        Me.Btn_Cadastro_Tipo_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Seccionador.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Seccionador, "Cadastro")
        Me.Btn_Cadastro_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Relacao_Corrente
        '
        Me.Btn_Cadastro_Relacao_Corrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Relacao_Corrente.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Relacao_Corrente.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Relacao_Corrente.Name = "Btn_Cadastro_Relacao_Corrente"
        Me.Btn_Cadastro_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Relacao_Corrente.TabIndex = 47
        Me.Btn_Cadastro_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Relacao_Corrente, "Cadastro")
        Me.Btn_Cadastro_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Relacao_Corrente
        '
        Me.Btn_Reg_Ant_Relacao_Corrente.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Relacao_Corrente.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Relacao_Corrente.Name = "Btn_Reg_Ant_Relacao_Corrente"
        Me.Btn_Reg_Ant_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Relacao_Corrente.TabIndex = 44
        Me.Btn_Reg_Ant_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Relacao_Corrente, "Registro Anterior")
        Me.Btn_Reg_Ant_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Relacao_Corrente
        '
        Me.Btn_Reg_Prox_Relacao_Corrente.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Relacao_Corrente.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Relacao_Corrente.Name = "Btn_Reg_Prox_Relacao_Corrente"
        Me.Btn_Reg_Prox_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Relacao_Corrente.TabIndex = 45
        Me.Btn_Reg_Prox_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Relacao_Corrente, "Próximo Registro")
        Me.Btn_Reg_Prox_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Relacao_Corrente
        '
        Me.Btn_Reg_Pri_Relacao_Corrente.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Relacao_Corrente.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Relacao_Corrente.Name = "Btn_Reg_Pri_Relacao_Corrente"
        Me.Btn_Reg_Pri_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Relacao_Corrente.TabIndex = 43
        Me.Btn_Reg_Pri_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Relacao_Corrente, "Primeiro Registro")
        Me.Btn_Reg_Pri_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Seccionador
        '
        Me.Btn_Localiza_Tipo_Seccionador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Seccionador.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Seccionador.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Seccionador.Name = "Btn_Localiza_Tipo_Seccionador"
        Me.Btn_Localiza_Tipo_Seccionador.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Seccionador.TabIndex = 12
        Me.Btn_Localiza_Tipo_Seccionador.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Seccionador, "Localiza")
        Me.Btn_Localiza_Tipo_Seccionador.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Relacao_Corrente
        '
        Me.Btn_Reg_Ult_Relacao_Corrente.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Relacao_Corrente.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Relacao_Corrente.Name = "Btn_Reg_Ult_Relacao_Corrente"
        Me.Btn_Reg_Ult_Relacao_Corrente.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Relacao_Corrente.TabIndex = 46
        Me.Btn_Reg_Ult_Relacao_Corrente.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Relacao_Corrente, "Último Registro")
        Me.Btn_Reg_Ult_Relacao_Corrente.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Classe_Tensao
        '
        Me.Btn_Localiza_Tipo_Classe_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Classe_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Classe_Tensao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Tipo_Classe_Tensao.Name = "Btn_Localiza_Tipo_Classe_Tensao"
        Me.Btn_Localiza_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabIndex = 22
        Me.Btn_Localiza_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Classe_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Interrupcao_Assimetrica
        '
        Me.Btn_Localiza_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Interrupcao_Assimetrica.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Interrupcao_Assimetrica.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Interrupcao_Assimetrica.Name = "Btn_Localiza_Interrupcao_Assimetrica"
        Me.Btn_Localiza_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Interrupcao_Assimetrica.TabIndex = 51
        Me.Btn_Localiza_Interrupcao_Assimetrica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Interrupcao_Assimetrica, "Localiza")
        Me.Btn_Localiza_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Interrupcao_Assimetrica
        '
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Name = "Btn_Reg_Ult_Interrupcao_Assimetrica"
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.TabIndex = 55
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Interrupcao_Assimetrica, "Último Registro")
        Me.Btn_Reg_Ult_Interrupcao_Assimetrica.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Interrupcao_Assimetrica
        '
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Name = "Btn_Cadastro_Interrupcao_Assimetrica"
        Me.Btn_Cadastro_Interrupcao_Assimetrica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Interrupcao_Assimetrica.TabIndex = 56
        Me.Btn_Cadastro_Interrupcao_Assimetrica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Interrupcao_Assimetrica, "Cadastro")
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
