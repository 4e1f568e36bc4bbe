Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Localiza_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Grupo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Unidade = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Local_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Local_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Posicao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Situacao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Meio_Isolante = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Relacao_Corrente = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Relacao_Transformacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Relacao_Transformacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Relacao_Transformacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Relacao_Transformacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Relacao_Transformacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Relacao_Transformacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Relacao_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Relacao_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Relacao_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Relacao_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Relacao_Tensao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Relacao_Tensao = New System.Windows.Forms.Button()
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
        Me.Btn_Reg_Ult_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Alimentador = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Conjunto_Eletrico = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Conjunto_Eletrico = New System.Windows.Forms.Button()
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
        Me.Btn_Localiza_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Instalacao = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Classe_Exatidao = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Classe_Exatidao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Classe_Exatidao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Classe_Exatidao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Classe_Exatidao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Classe_Exatidao = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Fabricante = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Texto = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Texto = New System.Windows.Forms.Button()
        Me.Btn_Angulo_Desenho = New System.Windows.Forms.Button()
        Me.Btn_Fixar_Desenho = New System.Windows.Forms.Button()
        Me.Btn_No_Fonte = New System.Windows.Forms.Button()
        Me.Btn_No_Texto = New System.Windows.Forms.Button()
        Me.Btn_No_Desenho = New System.Windows.Forms.Button()
        Me.Txt_Massa = New System.Windows.Forms.TextBox()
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
        Me.Tsp_Barra_Opcoes_Tsb_Atualizar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Un_Consumidor = New System.Windows.Forms.ToolStripButton()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Txt_Sigla = New System.Windows.Forms.TextBox()
        Me.Lbl_Sigla = New System.Windows.Forms.Label()
        Me.Chk_Ativo = New System.Windows.Forms.CheckBox()
        Me.Txt_Descricao = New System.Windows.Forms.TextBox()
        Me.Lbl_Descricao = New System.Windows.Forms.Label()
        Me.Txt_Id = New System.Windows.Forms.TextBox()
        Me.Lbl_Id = New System.Windows.Forms.Label()
        Me.Txt_Id_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Distribuidora = New System.Windows.Forms.TextBox()
        Me.Lbl_Distribuidora = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Txt_Id_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Relacao_Transformacao = New System.Windows.Forms.Label()
        Me.Txt_Id_Relacao_Transformacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Relacao_Transformacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Relacao_Corrente = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Relacao_Corrente = New System.Windows.Forms.TextBox()
        Me.Lbl_Relacao_Corrente = New System.Windows.Forms.Label()
        Me.Lbl_Tipo_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Classe_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Meio_Isolante = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Meio_Isolante = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Classe_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Local_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Local_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Local_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Local_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Conjunto_Medicao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Outros = New System.Windows.Forms.TabPage()
        Me.Dtp_Dt_Retirado = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Tipo_Classe_Exatidao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Retirado = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Classe_Exatidao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Relacao_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Massa = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Classe_Exatidao = New System.Windows.Forms.TextBox()
        Me.Lbl_Relacao_Tensao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Movimentacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Relacao_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Inspencao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Fabricacao = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Compra = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Movimentacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Sg_Posicao_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Fabricacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Id_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Inspencao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Posicao_Conjunto_Medicao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Compra = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Posicao_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Unidade = New System.Windows.Forms.Label()
        Me.Txt_Id_Posicao_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Conjunto_Medicao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Conjunto_Medicao = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Unidade = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Grupo_Tensao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Grupo_Tensao = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Localizacao = New System.Windows.Forms.TabPage()
        Me.Lbl_Nr_Serie = New System.Windows.Forms.Label()
        Me.Lbl_Modelo = New System.Windows.Forms.Label()
        Me.Txt_Nr_Serie = New System.Windows.Forms.TextBox()
        Me.Txt_Modelo = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Fabricante = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Fabricante = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Fabricante = New System.Windows.Forms.TextBox()
        Me.Lbl_Fabricante = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Instalacao = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Alimentador = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Conjunto_Eletrico = New System.Windows.Forms.TextBox()
        Me.Lbl_Alimentador = New System.Windows.Forms.Label()
        Me.Txt_Ds_Alimentador = New System.Windows.Forms.TextBox()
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
        Me.Tcl_Dados_Tpg_Coordenadas = New System.Windows.Forms.TabPage()
        Me.Txt_Texto = New System.Windows.Forms.TextBox()
        Me.Txt_Arquivo_Simbologia = New System.Windows.Forms.TextBox()
        Me.Txt_F_Nox = New System.Windows.Forms.TextBox()
        Me.Lbl_F_Nox = New System.Windows.Forms.Label()
        Me.Lbl_F_Noy = New System.Windows.Forms.Label()
        Me.Txt_F_Noy = New System.Windows.Forms.TextBox()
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
        Me.Tcl_Dados_Tpg_MCPSE = New System.Windows.Forms.TabPage()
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
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Localiza_Tipo_Grupo_Tensao
        '
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Name = "Btn_Localiza_Tipo_Grupo_Tensao"
        Me.Btn_Localiza_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Grupo_Tensao, "Localiza")
        Me.Btn_Localiza_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Name = "Btn_Reg_Pri_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Grupo_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ant_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Grupo_Tensao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Name = "Btn_Reg_Prox_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Grupo_Tensao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Grupo_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Name = "Btn_Reg_Ult_Tipo_Grupo_Tensao"
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Grupo_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Grupo_Tensao
        '
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Name = "Btn_Cadastro_Tipo_Grupo_Tensao"
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Grupo_Tensao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Grupo_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Unidade
        '
        Me.Btn_Reg_Ult_Tipo_Unidade.Image = My.Resources.Resources.seta_ultimo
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
        Me.Btn_Reg_Pri_Tipo_Unidade.Image = My.Resources.Resources.seta_primeiro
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
        Me.Btn_Reg_Prox_Tipo_Unidade.Image = My.Resources.Resources.seta_proximo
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
        Me.Btn_Reg_Ant_Tipo_Unidade.Image = My.Resources.Resources.seta_anterior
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
        Me.Btn_Cadastro_Tipo_Unidade.Image = My.Resources.Resources.add1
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
        Me.Btn_Localiza_Tipo_Unidade.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Unidade.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Unidade.Name = "Btn_Localiza_Tipo_Unidade"
        Me.Btn_Localiza_Tipo_Unidade.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Unidade.TabIndex = 12
        Me.Btn_Localiza_Tipo_Unidade.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Unidade, "Localiza")
        Me.Btn_Localiza_Tipo_Unidade.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Conjunto_Medicao
        '
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(330, 7)
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao.Name = "Btn_Reg_Ult_Tipo_Conjunto_Medicao"
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Conjunto_Medicao
        '
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(261, 7)
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao.Name = "Btn_Reg_Pri_Tipo_Conjunto_Medicao"
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Conjunto_Medicao
        '
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(307, 7)
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao.Name = "Btn_Reg_Prox_Tipo_Conjunto_Medicao"
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Conjunto_Medicao
        '
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(284, 7)
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao.Name = "Btn_Reg_Ant_Tipo_Conjunto_Medicao"
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Conjunto_Medicao
        '
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(353, 7)
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.Name = "Btn_Cadastro_Tipo_Conjunto_Medicao"
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Conjunto_Medicao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Conjunto_Medicao
        '
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.Location = New System.Drawing.Point(238, 7)
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.Name = "Btn_Localiza_Tipo_Conjunto_Medicao"
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.TabIndex = 2
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Conjunto_Medicao, "Localiza")
        Me.Btn_Localiza_Tipo_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Local_Instalacao
        '
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao.Location = New System.Drawing.Point(330, 36)
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao.Name = "Btn_Reg_Ult_Tipo_Local_Instalacao"
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Local_Instalacao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Local_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Local_Instalacao
        '
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao.Location = New System.Drawing.Point(261, 36)
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao.Name = "Btn_Reg_Pri_Tipo_Local_Instalacao"
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Local_Instalacao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Local_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Local_Instalacao
        '
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao.Location = New System.Drawing.Point(307, 36)
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao.Name = "Btn_Reg_Prox_Tipo_Local_Instalacao"
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Local_Instalacao, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Local_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Local_Instalacao
        '
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao.Location = New System.Drawing.Point(284, 36)
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao.Name = "Btn_Reg_Ant_Tipo_Local_Instalacao"
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Local_Instalacao, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Local_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Local_Instalacao
        '
        Me.Btn_Cadastro_Tipo_Local_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Local_Instalacao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Local_Instalacao.Location = New System.Drawing.Point(353, 36)
        Me.Btn_Cadastro_Tipo_Local_Instalacao.Name = "Btn_Cadastro_Tipo_Local_Instalacao"
        Me.Btn_Cadastro_Tipo_Local_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Local_Instalacao.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Local_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Local_Instalacao, "Cadastro")
        Me.Btn_Cadastro_Tipo_Local_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Local_Instalacao
        '
        Me.Btn_Localiza_Tipo_Local_Instalacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Local_Instalacao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Local_Instalacao.Location = New System.Drawing.Point(238, 36)
        Me.Btn_Localiza_Tipo_Local_Instalacao.Name = "Btn_Localiza_Tipo_Local_Instalacao"
        Me.Btn_Localiza_Tipo_Local_Instalacao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Local_Instalacao.TabIndex = 12
        Me.Btn_Localiza_Tipo_Local_Instalacao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Local_Instalacao, "Localiza")
        Me.Btn_Localiza_Tipo_Local_Instalacao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Posicao_Conjunto_Medicao
        '
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(330, 94)
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao.Name = "Btn_Reg_Ult_Posicao_Conjunto_Medicao"
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao.TabIndex = 36
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao, "Último Registro")
        Me.Btn_Reg_Ult_Posicao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Posicao_Conjunto_Medicao
        '
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(261, 94)
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao.Name = "Btn_Reg_Pri_Posicao_Conjunto_Medicao"
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao.TabIndex = 33
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Posicao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Posicao_Conjunto_Medicao
        '
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(307, 94)
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao.Name = "Btn_Reg_Prox_Posicao_Conjunto_Medicao"
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao.TabIndex = 35
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao, "Próximo Registro")
        Me.Btn_Reg_Prox_Posicao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Posicao_Conjunto_Medicao
        '
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(284, 94)
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao.Name = "Btn_Reg_Ant_Posicao_Conjunto_Medicao"
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao.TabIndex = 34
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao, "Registro Anterior")
        Me.Btn_Reg_Ant_Posicao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Posicao_Conjunto_Medicao
        '
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(353, 94)
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.Name = "Btn_Cadastro_Posicao_Conjunto_Medicao"
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.TabIndex = 37
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Posicao_Conjunto_Medicao, "Cadastro")
        Me.Btn_Cadastro_Posicao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Posicao_Conjunto_Medicao
        '
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.Location = New System.Drawing.Point(238, 94)
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.Name = "Btn_Localiza_Posicao_Conjunto_Medicao"
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.TabIndex = 32
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Posicao_Conjunto_Medicao, "Localiza")
        Me.Btn_Localiza_Posicao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Situacao_Conjunto_Medicao
        '
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(238, 65)
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.Name = "Btn_Localiza_Situacao_Conjunto_Medicao"
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.TabIndex = 22
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Situacao_Conjunto_Medicao, "Localiza")
        Me.Btn_Localiza_Situacao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Situacao_Conjunto_Medicao
        '
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(353, 65)
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.Name = "Btn_Cadastro_Situacao_Conjunto_Medicao"
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.TabIndex = 27
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Situacao_Conjunto_Medicao, "Cadastro")
        Me.Btn_Cadastro_Situacao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Situacao_Conjunto_Medicao
        '
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(284, 65)
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao.Name = "Btn_Reg_Ant_Situacao_Conjunto_Medicao"
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao.TabIndex = 24
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao, "Registro Anterior")
        Me.Btn_Reg_Ant_Situacao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Situacao_Conjunto_Medicao
        '
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao.Name = "Btn_Reg_Prox_Situacao_Conjunto_Medicao"
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao.TabIndex = 25
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao, "Próximo Registro")
        Me.Btn_Reg_Prox_Situacao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Situacao_Conjunto_Medicao
        '
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao.Name = "Btn_Reg_Ult_Situacao_Conjunto_Medicao"
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao.TabIndex = 26
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao, "Último Registro")
        Me.Btn_Reg_Ult_Situacao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Situacao_Conjunto_Medicao
        '
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao.Name = "Btn_Reg_Pri_Situacao_Conjunto_Medicao"
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao.TabIndex = 23
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Situacao_Conjunto_Medicao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Location = New System.Drawing.Point(330, 65)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Name = "Btn_Reg_Ult_Tipo_Classe_Tensao"
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabIndex = 26
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Classe_Tensao, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Location = New System.Drawing.Point(261, 65)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Name = "Btn_Reg_Pri_Tipo_Classe_Tensao"
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabIndex = 23
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Classe_Tensao, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Classe_Tensao.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Classe_Tensao
        '
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Location = New System.Drawing.Point(307, 65)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Name = "Btn_Reg_Prox_Tipo_Classe_Tensao"
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabIndex = 25
        Me.Btn_Reg_Prox_Tipo_Classe_Tensao.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Classe_Tensao, "Próximo Registro")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
