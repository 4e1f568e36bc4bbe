Partial Class Frm_Cadastro_Ponto_Notavel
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
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Reg_Ult_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Caracteristica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Caracteristica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Caracteristica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Caracteristica = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Caracteristica = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Caracteristica = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Regiao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Proprietario = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Ponto_Notavel = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Distribuidora = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Logradouro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Distrito = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Uf = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Cidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Cep_Bairro = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Texto = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Texto = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Desenho = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Desenho = New System.Windows.Forms.Button()
        Me.Btn_No_Real = New System.Windows.Forms.Button()
        Me.Btn_No_Texto = New System.Windows.Forms.Button()
        Me.Btn_No_Desenho = New System.Windows.Forms.Button()
        Me.Btn_Refresh_Mcpse = New System.Windows.Forms.Button()
        Me.Btn_Ponto_Notavel_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Retirar_Ponto_Notavel_Dmv = New System.Windows.Forms.Button()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Lbl_Dt_Retirado = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirado = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Movimentacao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Fabricacao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Compra = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Movimentacao = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Fabricacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Compra = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Nr_Serie = New System.Windows.Forms.Label()
        Me.Txt_Nr_Serie = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Uso_Mutuo = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Uso_Mutuo = New System.Windows.Forms.Label()
        Me.Txt_Sg_Situacao_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Ponto_Notavel = New System.Windows.Forms.Label()
        Me.Txt_Sg_Caracteristica = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Caracteristica = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Caracteristica = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Lbl_Caracteristica = New System.Windows.Forms.Label()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Proprietario = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Proprietario = New System.Windows.Forms.TextBox()
        Me.Lbl_Proprietario = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ponto_Notavel = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Ponto_Notavel = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Caracteristica = New System.Windows.Forms.TabPage()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Estrutura_Esforco = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Esforco = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Esforco = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Esforco = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Estrutura_Altura = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Altura = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Altura = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Altura = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Estrutura_Material = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Material = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Material = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Material = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Estrutura_Tipo = New System.Windows.Forms.TextBox()
        Me.Lbl_Estrutura_Tipo = New System.Windows.Forms.Label()
        Me.Txt_Ds_Estrutura_Tipo = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Estrutura_Tipo = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Txt_Sg_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Cidade = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Uf = New System.Windows.Forms.Label()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Uf = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Conjunto_Eletrico = New System.Windows.Forms.Label()
        Me.Txt_Ds_Cep_Logradouro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Bairro = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Cep_Distrito = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Cep_Logradouro = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Distrito = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Cidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Logradouro = New System.Windows.Forms.Label()
        Me.Txt_Id_Cep_Bairro = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cep_Distrito = New System.Windows.Forms.TextBox()
        Me.Lbl_Cep_Cidade = New System.Windows.Forms.Label()
        Me.Lbl_Cep_Bairro = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Estruturas = New System.Windows.Forms.TabPage()
        Me.Dwg_Ponto_Notavel_Estruturas = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Estruturas_Mat_Car = New System.Windows.Forms.TabPage()
        Me.Dwg_Pn_Estruturas_Mat_Car = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Protecoes = New System.Windows.Forms.TabPage()
        Me.Dwg_Ponto_Notavel_Protecoes = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_UsuoMutuo = New System.Windows.Forms.TabPage()
        Me.Dwg_Ponto_Notavel_Usuo_Mutuo = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_PontosApoio = New System.Windows.Forms.TabPage()
        Me.Dwg_Ponto_Notavel_Rel = New System.Windows.Forms.DataGridView()
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage()
        Me.Lbl_Arquivo_Simbologia = New System.Windows.Forms.Label()
        Me.Lbl_Texto = New System.Windows.Forms.Label()
        Me.Txt_Texto = New System.Windows.Forms.TextBox()
        Me.Txt_Arquivo_Simbologia = New System.Windows.Forms.TextBox()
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
        Me.Txt_R_Noy = New System.Windows.Forms.TextBox()
        Me.Lbl_R_Noy = New System.Windows.Forms.Label()
        Me.Txt_R_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_R_Nox = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_MCPSE = New System.Windows.Forms.TabPage()
        Me.Tlp_Mcpse = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Mcpse_Atributos = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Mcpse_Atributos = New System.Windows.Forms.Panel()
        Me.Txt_Ds_A6 = New System.Windows.Forms.TextBox()
        Me.Txt_A6 = New System.Windows.Forms.TextBox()
        Me.Lbl_A1 = New System.Windows.Forms.Label()
        Me.Lbl_A6 = New System.Windows.Forms.Label()
        Me.Txt_A1 = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A5 = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A1 = New System.Windows.Forms.TextBox()
        Me.Txt_A5 = New System.Windows.Forms.TextBox()
        Me.Lbl_A2 = New System.Windows.Forms.Label()
        Me.Lbl_A5 = New System.Windows.Forms.Label()
        Me.Txt_A2 = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A4 = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A2 = New System.Windows.Forms.TextBox()
        Me.Txt_A4 = New System.Windows.Forms.TextBox()
        Me.Lbl_A3 = New System.Windows.Forms.Label()
        Me.Lbl_A4 = New System.Windows.Forms.Label()
        Me.Txt_A3 = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_A3 = New System.Windows.Forms.TextBox()
        Me.Pnl_Mcpse_Tipo = New System.Windows.Forms.Panel()
        Me.Txt_Ds_Sc = New System.Windows.Forms.TextBox()
        Me.Txt_Tuc = New System.Windows.Forms.TextBox()
        Me.Txt_Sc = New System.Windows.Forms.TextBox()
        Me.Lbl_Ti = New System.Windows.Forms.Label()
        Me.Lbl_Sc = New System.Windows.Forms.Label()
        Me.Txt_Ti = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Uar = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Ti = New System.Windows.Forms.TextBox()
        Me.Txt_Uar = New System.Windows.Forms.TextBox()
        Me.Lbl_Cm = New System.Windows.Forms.Label()
        Me.Lbl_Uar = New System.Windows.Forms.Label()
        Me.Txt_Cm = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Cm = New System.Windows.Forms.TextBox()
        Me.Lbl_Tuc = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tuc = New System.Windows.Forms.TextBox()
        Me.Pnl_Mcpse = New System.Windows.Forms.Panel()
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Desativacao = New System.Windows.Forms.Label()
        Me.Txt_Odi = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Imobilizacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Imobilizacao = New System.Windows.Forms.Label()
        Me.Lbl_Odi = New System.Windows.Forms.Label()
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
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Transformador = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Seccionador = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Regulador = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tss_Separator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo = New System.Windows.Forms.ToolStripButton()
        Me.Pnl_Margin = New System.Windows.Forms.Panel()
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tcl_Dados_Tpg_Caracteristica.SuspendLayout()
        Me.Tcl_Dados_Tpg_Localizacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Estruturas.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Estruturas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Estruturas_Mat_Car.SuspendLayout()
        CType(Me.Dwg_Pn_Estruturas_Mat_Car, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Protecoes.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Protecoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_UsuoMutuo.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Usuo_Mutuo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_PontosApoio.SuspendLayout()
        CType(Me.Dwg_Ponto_Notavel_Rel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Coordenadas.SuspendLayout()
        Me.Tcl_Dados_Tpg_MCPSE.SuspendLayout()
        Me.Tlp_Mcpse.SuspendLayout()
        Me.Tlp_Mcpse_Atributos.SuspendLayout()
        Me.Pnl_Mcpse_Atributos.SuspendLayout()
        Me.Pnl_Mcpse_Tipo.SuspendLayout()
        Me.Pnl_Mcpse.SuspendLayout()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Pnl_Margin.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sts_Barra_Situacao
        '
        Me.Sts_Barra_Situacao.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sts_Barra_Situacao_Tssl_Data_Cadastro, Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao, Me.Sts_Barra_Situacao_Tssl_Usuario_Data})
        Me.Sts_Barra_Situacao.Location = New System.Drawing.Point(0, 414)
        Me.Sts_Barra_Situacao.Name = "Sts_Barra_Situacao"
        Me.Sts_Barra_Situacao.Size = New System.Drawing.Size(1039, 22)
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
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Instalacao.Location = New System.Drawing.Point(330, 152)
        Me.Btn_Reg_Ult_Tipo_Instalacao.Name = "Btn_Reg_Ult_Tipo_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabIndex = 56
        Me.Btn_Reg_Ult_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Instalacao.Location = New System.Drawing.Point(261, 152)
        Me.Btn_Reg_Pri_Tipo_Instalacao.Name = "Btn_Reg_Pri_Tipo_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabIndex = 53
        Me.Btn_Reg_Pri_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Instalacao.Location = New System.Drawing.Point(307, 152)
        Me.Btn_Reg_Prox_Tipo_Instalacao.Name = "Btn_Reg_Prox_Tipo_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabIndex = 55
        Me.Btn_Reg_Prox_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Instalacao.Location = New System.Drawing.Point(284, 152)
        Me.Btn_Reg_Ant_Tipo_Instalacao.Name = "Btn_Reg_Ant_Tipo_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabIndex = 54
        Me.Btn_Reg_Ant_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Instalacao.Location = New System.Drawing.Point(353, 152)
        Me.Btn_Cadastro_Tipo_Instalacao.Name = "Btn_Cadastro_Tipo_Instalacao"
        Me.Btn_Cadastro_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Instalacao.TabIndex = 57
        Me.Btn_Cadastro_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Instalacao, "Chama Cadastro")
        Me.Btn_Cadastro_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Instalacao
        '
        Me.Btn_Localiza_Tipo_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Instalacao.Location = New System.Drawing.Point(238, 152)
        Me.Btn_Localiza_Tipo_Instalacao.Name = "Btn_Localiza_Tipo_Instalacao"
        Me.Btn_Localiza_Tipo_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Instalacao.TabIndex = 52
        Me.Btn_Localiza_Tipo_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Ponto_Notavel
        '
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.Enabled = False
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.Name = "Btn_Reg_Ult_Situacao_Ponto_Notavel"
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.TabIndex = 36
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Ponto_Notavel, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Ponto_Notavel
        '
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.Enabled = False
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.Name = "Btn_Reg_Pri_Situacao_Ponto_Notavel"
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.TabIndex = 33
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Ponto_Notavel, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Ponto_Notavel
        '
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.Enabled = False
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.Name = "Btn_Reg_Prox_Situacao_Ponto_Notavel"
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.TabIndex = 35
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Ponto_Notavel, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Ponto_Notavel
        '
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.Enabled = False
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.Name = "Btn_Reg_Ant_Situacao_Ponto_Notavel"
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.TabIndex = 34
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Ponto_Notavel, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Ponto_Notavel
        '
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.Enabled = False
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.Name = "Btn_Cadastro_Situacao_Ponto_Notavel"
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.TabIndex = 37
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Ponto_Notavel, "Cadastro")
        Me.Btn_Cadastro_Situacao_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Ponto_Notavel
        '
        Me.Btn_Localiza_Situacao_Ponto_Notavel.Enabled = False
        Me.Btn_Localiza_Situacao_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Ponto_Notavel.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Ponto_Notavel.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Situacao_Ponto_Notavel.Name = "Btn_Localiza_Situacao_Ponto_Notavel"
        Me.Btn_Localiza_Situacao_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Ponto_Notavel.TabIndex = 32
        Me.Btn_Localiza_Situacao_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Ponto_Notavel, "Localiza")
        Me.Btn_Localiza_Situacao_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Caracteristica
        '
        Me.Btn_Reg_Ult_Caracteristica.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Caracteristica.Location = New System.Drawing.Point(330, 123)
        Me.Btn_Reg_Ult_Caracteristica.Name = "Btn_Reg_Ult_Caracteristica"
        Me.Btn_Reg_Ult_Caracteristica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Caracteristica.TabIndex = 46
        Me.Btn_Reg_Ult_Caracteristica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Caracteristica, "Último Registro")
        Me.Btn_Reg_Ult_Caracteristica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Regiao
        '
        Me.Btn_Reg_Ult_Regiao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Regiao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Regiao.Name = "Btn_Reg_Ult_Regiao"
        Me.Btn_Reg_Ult_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Regiao.TabIndex = 26
        Me.Btn_Reg_Ult_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Regiao, "Último Registro")
        Me.Btn_Reg_Ult_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Caracteristica
        '
        Me.Btn_Reg_Pri_Caracteristica.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Caracteristica.Location = New System.Drawing.Point(261, 123)
        Me.Btn_Reg_Pri_Caracteristica.Name = "Btn_Reg_Pri_Caracteristica"
        Me.Btn_Reg_Pri_Caracteristica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Caracteristica.TabIndex = 43
        Me.Btn_Reg_Pri_Caracteristica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Caracteristica, "Primeiro Registro")
        Me.Btn_Reg_Pri_Caracteristica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Regiao
        '
        Me.Btn_Reg_Pri_Regiao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Regiao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Regiao.Name = "Btn_Reg_Pri_Regiao"
        Me.Btn_Reg_Pri_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Regiao.TabIndex = 23
        Me.Btn_Reg_Pri_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Regiao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Caracteristica
        '
        Me.Btn_Reg_Prox_Caracteristica.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Caracteristica.Location = New System.Drawing.Point(307, 123)
        Me.Btn_Reg_Prox_Caracteristica.Name = "Btn_Reg_Prox_Caracteristica"
        Me.Btn_Reg_Prox_Caracteristica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Caracteristica.TabIndex = 45
        Me.Btn_Reg_Prox_Caracteristica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Caracteristica, "Próximo Registro")
        Me.Btn_Reg_Prox_Caracteristica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Regiao
        '
        Me.Btn_Reg_Prox_Regiao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Regiao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Regiao.Name = "Btn_Reg_Prox_Regiao"
        Me.Btn_Reg_Prox_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Regiao.TabIndex = 25
        Me.Btn_Reg_Prox_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Regiao, "Próximo Registro")
        Me.Btn_Reg_Prox_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Caracteristica
        '
        Me.Btn_Reg_Ant_Caracteristica.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Caracteristica.Location = New System.Drawing.Point(284, 123)
        Me.Btn_Reg_Ant_Caracteristica.Name = "Btn_Reg_Ant_Caracteristica"
        Me.Btn_Reg_Ant_Caracteristica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Caracteristica.TabIndex = 44
        Me.Btn_Reg_Ant_Caracteristica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Caracteristica, "Registro Anterior")
        Me.Btn_Reg_Ant_Caracteristica.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Regiao
        '
        Me.Btn_Reg_Ant_Regiao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Regiao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Regiao.Name = "Btn_Reg_Ant_Regiao"
        Me.Btn_Reg_Ant_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Regiao.TabIndex = 24
        Me.Btn_Reg_Ant_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Regiao, "Registro Anterior")
        Me.Btn_Reg_Ant_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Caracteristica
        '
        Me.Btn_Cadastro_Caracteristica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Caracteristica.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Caracteristica.Location = New System.Drawing.Point(353, 123)
        Me.Btn_Cadastro_Caracteristica.Name = "Btn_Cadastro_Caracteristica"
        Me.Btn_Cadastro_Caracteristica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Caracteristica.TabIndex = 47
        Me.Btn_Cadastro_Caracteristica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Caracteristica, "Cadastro")
        Me.Btn_Cadastro_Caracteristica.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Regiao
        '
        Me.Btn_Cadastro_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Regiao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Regiao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Regiao.Name = "Btn_Cadastro_Regiao"
        Me.Btn_Cadastro_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Regiao.TabIndex = 27
        Me.Btn_Cadastro_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Regiao, "Cadastro")
        Me.Btn_Cadastro_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Caracteristica
        '
        Me.Btn_Localiza_Caracteristica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Caracteristica.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Caracteristica.Location = New System.Drawing.Point(238, 123)
        Me.Btn_Localiza_Caracteristica.Name = "Btn_Localiza_Caracteristica"
        Me.Btn_Localiza_Caracteristica.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Caracteristica.TabIndex = 42
        Me.Btn_Localiza_Caracteristica.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Caracteristica, "Localiza")
        Me.Btn_Localiza_Caracteristica.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Regiao
        '
        Me.Btn_Localiza_Regiao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Regiao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Regiao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Regiao.Name = "Btn_Localiza_Regiao"
        Me.Btn_Localiza_Regiao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Regiao.TabIndex = 22
        Me.Btn_Localiza_Regiao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Regiao, "Localiza")
        Me.Btn_Localiza_Regiao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Proprietario
        '
        Me.Btn_Reg_Ult_Proprietario.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Proprietario.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Proprietario.Name = "Btn_Reg_Ult_Proprietario"
        Me.Btn_Reg_Ult_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Proprietario.TabIndex = 16
        Me.Btn_Reg_Ult_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Proprietario, "Último Registro")
        Me.Btn_Reg_Ult_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Proprietario
        '
        Me.Btn_Reg_Pri_Proprietario.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Proprietario.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Proprietario.Name = "Btn_Reg_Pri_Proprietario"
        Me.Btn_Reg_Pri_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Proprietario.TabIndex = 13
        Me.Btn_Reg_Pri_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Proprietario, "Primeiro Registro")
        Me.Btn_Reg_Pri_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Proprietario
        '
        Me.Btn_Reg_Prox_Proprietario.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Proprietario.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Proprietario.Name = "Btn_Reg_Prox_Proprietario"
        Me.Btn_Reg_Prox_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Proprietario.TabIndex = 15
        Me.Btn_Reg_Prox_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Proprietario, "Próximo Registro")
        Me.Btn_Reg_Prox_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Proprietario
        '
        Me.Btn_Reg_Ant_Proprietario.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Proprietario.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Proprietario.Name = "Btn_Reg_Ant_Proprietario"
        Me.Btn_Reg_Ant_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Proprietario.TabIndex = 14
        Me.Btn_Reg_Ant_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Proprietario, "Registro Anterior")
        Me.Btn_Reg_Ant_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Proprietario
        '
        Me.Btn_Cadastro_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Proprietario.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Proprietario.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Proprietario.Name = "Btn_Cadastro_Proprietario"
        Me.Btn_Cadastro_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Proprietario.TabIndex = 17
        Me.Btn_Cadastro_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Proprietario, "Cadastro")
        Me.Btn_Cadastro_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Proprietario
        '
        Me.Btn_Localiza_Proprietario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Proprietario.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Proprietario.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Proprietario.Name = "Btn_Localiza_Proprietario"
        Me.Btn_Localiza_Proprietario.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Proprietario.TabIndex = 12
        Me.Btn_Localiza_Proprietario.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Proprietario, "Localiza")
        Me.Btn_Localiza_Proprietario.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Ponto_Notavel
        '
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel.Name = "Btn_Reg_Ult_Tipo_Ponto_Notavel"
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Ponto_Notavel, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Ponto_Notavel
        '
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel.Name = "Btn_Reg_Pri_Tipo_Ponto_Notavel"
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Ponto_Notavel, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Ponto_Notavel
        '
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel.Name = "Btn_Reg_Prox_Tipo_Ponto_Notavel"
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Ponto_Notavel, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Ponto_Notavel
        '
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel.Name = "Btn_Reg_Ant_Tipo_Ponto_Notavel"
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Ponto_Notavel, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Ponto_Notavel
        '
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.Name = "Btn_Cadastro_Tipo_Ponto_Notavel"
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Ponto_Notavel, "Cadastro")
        Me.Btn_Cadastro_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Ponto_Notavel
        '
        Me.Btn_Localiza_Tipo_Ponto_Notavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Ponto_Notavel.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Ponto_Notavel.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Ponto_Notavel.Name = "Btn_Localiza_Tipo_Ponto_Notavel"
        Me.Btn_Localiza_Tipo_Ponto_Notavel.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Ponto_Notavel.TabIndex = 2
        Me.Btn_Localiza_Tipo_Ponto_Notavel.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Ponto_Notavel, "Localiza")
        Me.Btn_Localiza_Tipo_Ponto_Notavel.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Cep_Logradouro
        '
        Me.Btn_Reg_Ult_Cep_Logradouro.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Cep_Logradouro.Location = New System.Drawing.Point(330, 181)
        Me.Btn_Reg_Ult_Cep_Logradouro.Name = "Btn_Reg_Ult_Cep_Logradouro"
        Me.Btn_Reg_Ult_Cep_Logradouro.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Cep_Logradouro.TabIndex = 63
        Me.Btn_Reg_Ult_Cep_Logradouro.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Cep_Logradouro, "Último Registro")
        Me.Btn_Reg_Ult_Cep_Logradouro.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Distribuidora
        '
        Me.Btn_Reg_Ult_Distribuidora.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Distribuidora.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Distribuidora.Name = "Btn_Reg_Ult_Distribuidora"
        Me.Btn_Reg_Ult_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Distribuidora.TabIndex = 6
        Me.Btn_Reg_Ult_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Distribuidora, "Último Registro")
        Me.Btn_Reg_Ult_Distribuidora.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Distribuidora
        '
        Me.Btn_Reg_Prox_Distribuidora.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Distribuidora.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Distribuidora.Name = "Btn_Reg_Prox_Distribuidora"
        Me.Btn_Reg_Prox_Distribuidora.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Distribuidora.TabIndex = 5
        Me.Btn_Reg_Prox_Distribuidora.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Distribuidora, "Próximo Registro")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
