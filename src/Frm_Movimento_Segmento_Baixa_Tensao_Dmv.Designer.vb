Partial Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Ttp_TextoAjuda = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Localiza_Laudo_Almox = New System.Windows.Forms.Button()
        Me.Gbx_Segmento_Baixa_Tensao_Retirar = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Fator_Conversao_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Fator_Conversao_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_Old = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirada = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Neutro_Old = New System.Windows.Forms.Label()
        Me.Lbl_Material_Almox_Fase_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Segmento_Condutor_Old = New System.Windows.Forms.Label()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Comprimento_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Comprimento_Old = New System.Windows.Forms.Label()
        Me.Txt_Vl_Comprimento_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fases_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fios_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Sg_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Retirada = New System.Windows.Forms.Label()
        Me.Txt_Ds_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.Label()
        Me.Lbl_Id_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.Label()
        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old = New System.Windows.Forms.Button()
        Me.Lbl_Vl_Fator_Conversao_Fase_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Comprimento_Old = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fases_Old = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fios_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Sts_Barra_Situacao_Tssl_Usuario_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Txt_Parecer = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Gbx_Segmento_Baixa_Tensao_Instalar = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Fator_Conversao_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Fator_Conversao_Neutro_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Fator_Conversao_Fase_New = New System.Windows.Forms.Label()
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_New = New System.Windows.Forms.Label()
        Me.Txt_Vl_Fator_Conversao_Fase_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_New = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_New = New System.Windows.Forms.Label()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Kg_Fase_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Total_Comprimento_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_New = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Comprimento_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Comprimento_New = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fases_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fios_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Segmento_Baixa_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Sg_Segmento_Baixa_Tensao_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Txt_Ds_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Segmento_Condutor_New = New System.Windows.Forms.Label()
        Me.Txt_Sg_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Segmento_Baixa_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Material_Almox_Fase_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Segmento_Baixa_Tensao_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Material_Almox_Fase_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Segmento_Baixa_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Neutro_New = New System.Windows.Forms.Label()
        Me.Lbl_Id_Segmento_Baixa_Tensao_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Btn_Cadastro_Segmento_Baixa_Tensao_New = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Segmento_Baixa_Tensao_New = New System.Windows.Forms.Button()
        Me.Lbl_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Fase_New = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Comprimento_New = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fases_New = New System.Windows.Forms.Label()
        Me.Lbl_Qt_Fios_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Gbx_Tipo_Pnt_Causas = New System.Windows.Forms.GroupBox()
        Me.Chk_Desativa = New System.Windows.Forms.CheckBox()
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Causas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Lbl_Tipo_Motivo_Movimento = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Tlp_Segmento_Baixa_Tensao_Instalar = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar = New System.Windows.Forms.Button()
        Me.Dwg_Segmento_Baixa_Tensao_Instalar = New System.Windows.Forms.DataGridView()
        Me.Tlp_Segmento_Baixa_Tensao_Retirar = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar = New System.Windows.Forms.Button()
        Me.Dwg_Segmento_Baixa_Tensao_Retirar = New System.Windows.Forms.DataGridView()
        Me.Gbx_Tipo_Pnt_Movimento = New System.Windows.Forms.GroupBox()
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox()
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Gbx_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.GroupBox()
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Motivo_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Txt_Id_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Almoxarifado = New System.Windows.Forms.TabPage()
        Me.Tlp_Almoxarifado = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Saida_Almox = New System.Windows.Forms.Panel()
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv = New System.Windows.Forms.DataGridView()
        Me.Pnl_Saida_Almox_Total = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pnl_Saida_Almox_Dados = New System.Windows.Forms.Panel()
        Me.Btn_Localiza_Outra_Saida = New System.Windows.Forms.Button()
        Me.Txt_Id_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Saida = New System.Windows.Forms.Label()
        Me.Lbl_Data_Requisicao_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Requisicao_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Saida_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Sub_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Tipo_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Ordem_Saida_Almox = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Saida_Almox = New System.Windows.Forms.TextBox()
        Me.Pnl_Laudo_Almox = New System.Windows.Forms.Panel()
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Pnl_Laudo_Almox_Dados = New System.Windows.Forms.Panel()
        Me.Txt_Id_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Laudo = New System.Windows.Forms.Label()
        Me.Txt_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button()
        Me.Lbl_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Data_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Lbl_Data_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Sub_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.Label()
        Me.Txt_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Data_Apontamento_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Pnl_Laudo_Almox_Total = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Validacao_Requisicao = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Valida_Total_Instalar = New System.Windows.Forms.DataGridView()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Tlp_Validacao_Laudo = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox()
        Me.Dwg_Valida_Total_Retirar = New System.Windows.Forms.DataGridView()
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
        Me.Txt_Status_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Status_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Tcl_Dados_Tpg_Laudo.SuspendLayout()
        Me.Gbx_Segmento_Baixa_Tensao_Instalar.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Causas.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tlp_Segmento_Baixa_Tensao_Instalar.SuspendLayout()
        Me.Tlp_Segmento_Baixa_Tensao_Instalar_Action.SuspendLayout()
        CType(Me.Dwg_Segmento_Baixa_Tensao_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Segmento_Baixa_Tensao_Retirar.SuspendLayout()
        Me.Tlp_Segmento_Baixa_Tensao_Retirar_Action.SuspendLayout()
        CType(Me.Dwg_Segmento_Baixa_Tensao_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Tipo_Pnt_Movimento.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.SuspendLayout()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Tlp_Almoxarifado.SuspendLayout()
        Me.Pnl_Saida_Almox.SuspendLayout()
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv.SuspendLayout()
        Me.Tlp_Segmento_Baixa_Tensao_Saida_Dmv_Action.SuspendLayout()
        CType(Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Saida_Almox_Total.SuspendLayout()
        Me.Pnl_Saida_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox.SuspendLayout()
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv.SuspendLayout()
        CType(Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Segmento_Baixa_Tensao_Laudo_Dmv_Action.SuspendLayout()
        Me.Pnl_Laudo_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox_Total.SuspendLayout()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tlp_Validacao_Requisicao.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Validacao_Laudo.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Localiza_Laudo_Almox
        '
        Me.Btn_Localiza_Laudo_Almox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Laudo_Almox.Image = Global.Falcon_Cad.My.Resources.Resources.search1
        Me.Btn_Localiza_Laudo_Almox.Location = New System.Drawing.Point(209, 3)
        Me.Btn_Localiza_Laudo_Almox.Name = "Btn_Localiza_Laudo_Almox"
        Me.Btn_Localiza_Laudo_Almox.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Laudo_Almox.TabIndex = 16
        Me.Btn_Localiza_Laudo_Almox.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Laudo_Almox, "Localiza")
        Me.Btn_Localiza_Laudo_Almox.UseVisualStyleBackColor = True
        '
        'Gbx_Segmento_Baixa_Tensao_Retirar
        '
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Neutro_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Dt_Instalacao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Dt_Instalacao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Dt_Retirado_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Fator_Conversao_Fase_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Dt_Retirado_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Dtp_Dt_Retirada)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Id_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Id_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Id_Material_Almox_Neutro_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Id_Material_Almox_Fase_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Segmento_Condutor_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Pat_Det_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Id_Pat_Det_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Total_Comprimento_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Regiao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Comprimento_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Vl_Comprimento_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Id_Regiao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Qt_Fases_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Sg_Regiao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Regiao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Qt_Fios_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Sg_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Dt_Retirada)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Txt_Ds_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Ds_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Id_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Btn_Localiza_Segmento_Baixa_Tensao_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Fase_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Fator_Conversao_Neutro_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Kg_Neutro_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Kg_Fase_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Vl_Total_Comprimento_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Qt_Fases_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Controls.Add(Me.Lbl_Qt_Fios_Old)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Location = New System.Drawing.Point(6, 291)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.MinimumSize = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Name = "Gbx_Segmento_Baixa_Tensao_Retirar"
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Size = New System.Drawing.Size(912, 236)
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.TabIndex = 5
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.TabStop = False
        Me.Gbx_Segmento_Baixa_Tensao_Retirar.Text = "Segmento de Baixa Tensão - Retirar"
        '
        'Txt_Id_Situacao_Segmento_Baixa_Tensao_Old
        '
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(73, 208)
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.MaxLength = 20
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.Name = "Txt_Id_Situacao_Segmento_Baixa_Tensao_Old"
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.ReadOnly = True
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.TabIndex = 49
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.TabStop = False
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.Text = "0"
        Me.Txt_Id_Situacao_Segmento_Baixa_Tensao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old
        '
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(204, 208)
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.MaxLength = 2
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.Name = "Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old"
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.ReadOnly = True
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(39, 23)
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.TabIndex = 50
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.TabStop = False
        Me.Txt_Sg_Situacao_Segmento_Baixa_Tensao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Situacao_Segmento_Baixa_Tensao_Old
        '
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.AutoSize = True
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(6, 212)
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.Name = "Lbl_Situacao_Segmento_Baixa_Tensao_Old"
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.TabIndex = 48
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.Text = "Situação:"
        Me.Lbl_Situacao_Segmento_Baixa_Tensao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old
        '
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(244, 208)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.MaxLength = 255
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.Name = "Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old"
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.ReadOnly = True
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(662, 23)
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.TabIndex = 51
        Me.Txt_Ds_Situacao_Segmento_Baixa_Tensao_Old.TabStop = False
        '
        'Txt_Vl_Fator_Conversao_Neutro_Old
        '
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Location = New System.Drawing.Point(845, 184)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Name = "Txt_Vl_Fator_Conversao_Neutro_Old"
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.TabIndex = 47
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Dt_Instalacao_Old
        '
        Me.Txt_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Instalacao_Old.Location = New System.Drawing.Point(834, 64)
        Me.Txt_Dt_Instalacao_Old.MaxLength = 255
        Me.Txt_Dt_Instalacao_Old.Name = "Txt_Dt_Instalacao_Old"
        Me.Txt_Dt_Instalacao_Old.ReadOnly = True
        Me.Txt_Dt_Instalacao_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Instalacao_Old.TabIndex = 16
        Me.Txt_Dt_Instalacao_Old.TabStop = False
        Me.Txt_Dt_Instalacao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Dt_Instalacao_Old
        '
        Me.Lbl_Dt_Instalacao_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Instalacao_Old.AutoSize = True
        Me.Lbl_Dt_Instalacao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Instalacao_Old.Location = New System.Drawing.Point(744, 68)
        Me.Lbl_Dt_Instalacao_Old.Name = "Lbl_Dt_Instalacao_Old"
        Me.Lbl_Dt_Instalacao_Old.Size = New System.Drawing.Size(81, 15)
        Me.Lbl_Dt_Instalacao_Old.TabIndex = 15
        Me.Lbl_Dt_Instalacao_Old.Text = "Últ.Instalação:"
        Me.Lbl_Dt_Instalacao_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Dt_Retirado_Old
        '
        Me.Txt_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dt_Retirado_Old.Location = New System.Drawing.Point(655, 64)
        Me.Txt_Dt_Retirado_Old.MaxLength = 255
        Me.Txt_Dt_Retirado_Old.Name = "Txt_Dt_Retirado_Old"
        Me.Txt_Dt_Retirado_Old.ReadOnly = True
        Me.Txt_Dt_Retirado_Old.Size = New System.Drawing.Size(72, 23)
        Me.Txt_Dt_Retirado_Old.TabIndex = 14
        Me.Txt_Dt_Retirado_Old.TabStop = False
        Me.Txt_Dt_Retirado_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Vl_Fator_Conversao_Fase_Old
        '
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Location = New System.Drawing.Point(845, 160)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.MaxLength = 17
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Name = "Txt_Vl_Fator_Conversao_Fase_Old"
        Me.Txt_Vl_Fator_Conversao_Fase_Old.ReadOnly = True
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Size = New System.Drawing.Size(61, 23)
        Me.Txt_Vl_Fator_Conversao_Fase_Old.TabIndex = 42
        Me.Txt_Vl_Fator_Conversao_Fase_Old.TabStop = False
        Me.Txt_Vl_Fator_Conversao_Fase_Old.Text = "0,00"
        Me.Txt_Vl_Fator_Conversao_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Dt_Retirado_Old
        '
        Me.Lbl_Dt_Retirado_Old.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Retirado_Old.AutoSize = True
        Me.Lbl_Dt_Retirado_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Retirado_Old.Location = New System.Drawing.Point(578, 68)
        Me.Lbl_Dt_Retirado_Old.Name = "Lbl_Dt_Retirado_Old"
        Me.Lbl_Dt_Retirado_Old.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_Dt_Retirado_Old.TabIndex = 13
        Me.Lbl_Dt_Retirado_Old.Text = "Últ.Retirada:"
        Me.Lbl_Dt_Retirado_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Retirada
        '
        Me.Dtp_Dt_Retirada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtp_Dt_Retirada.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Retirada.Location = New System.Drawing.Point(811, 16)
        Me.Dtp_Dt_Retirada.Name = "Dtp_Dt_Retirada"
        Me.Dtp_Dt_Retirada.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Retirada.TabIndex = 6
        '
        'Txt_Sg_Segmento_Baixa_Tensao_Old
        '
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(288, 16)
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.MaxLength = 30
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.Name = "Txt_Sg_Segmento_Baixa_Tensao_Old"
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.ReadOnly = True
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(422, 23)
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.TabIndex = 4
        Me.Txt_Sg_Segmento_Baixa_Tensao_Old.TabStop = False
        '
        'Txt_Id_Segmento_Baixa_Tensao_Old
        '
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.Location = New System.Drawing.Point(73, 16)
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.MaxLength = 20
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.Name = "Txt_Id_Segmento_Baixa_Tensao_Old"
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.TabIndex = 1
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.Text = "0"
        Me.Txt_Id_Segmento_Baixa_Tensao_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Material_Almox_Neutro_Old
        '
        Me.Lbl_Material_Almox_Neutro_Old.AutoSize = True
        Me.Lbl_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(6, 188)
        Me.Lbl_Material_Almox_Neutro_Old.Name = "Lbl_Material_Almox_Neutro_Old"
        Me.Lbl_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(47, 15)
        Me.Lbl_Material_Almox_Neutro_Old.TabIndex = 43
        Me.Lbl_Material_Almox_Neutro_Old.Text = "Neutro:"
        Me.Lbl_Material_Almox_Neutro_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Material_Almox_Fase_Old
        '
        Me.Lbl_Material_Almox_Fase_Old.AutoSize = True
        Me.Lbl_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Material_Almox_Fase_Old.Location = New System.Drawing.Point(6, 164)
        Me.Lbl_Material_Almox_Fase_Old.Name = "Lbl_Material_Almox_Fase_Old"
        Me.Lbl_Material_Almox_Fase_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Material_Almox_Fase_Old.TabIndex = 38
        Me.Lbl_Material_Almox_Fase_Old.Text = "Fase:"
        Me.Lbl_Material_Almox_Fase_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Material_Almox_Neutro_Old
        '
        Me.Txt_Ds_Material_Almox_Neutro_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Neutro_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(204, 184)
        Me.Txt_Ds_Material_Almox_Neutro_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Neutro_Old.Name = "Txt_Ds_Material_Almox_Neutro_Old"
        Me.Txt_Ds_Material_Almox_Neutro_Old.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(606, 23)
        Me.Txt_Ds_Material_Almox_Neutro_Old.TabIndex = 45
        Me.Txt_Ds_Material_Almox_Neutro_Old.TabStop = False
        '
        'Txt_Id_Segmento_Condutor_Old
        '
        Me.Txt_Id_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Segmento_Condutor_Old.Location = New System.Drawing.Point(73, 136)
        Me.Txt_Id_Segmento_Condutor_Old.MaxLength = 20
        Me.Txt_Id_Segmento_Condutor_Old.Name = "Txt_Id_Segmento_Condutor_Old"
        Me.Txt_Id_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Id_Segmento_Condutor_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Segmento_Condutor_Old.TabIndex = 35
        Me.Txt_Id_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Id_Segmento_Condutor_Old.Text = "0"
        Me.Txt_Id_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Id_Material_Almox_Neutro_Old
        '
        Me.Txt_Id_Material_Almox_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Neutro_Old.Location = New System.Drawing.Point(73, 184)
        Me.Txt_Id_Material_Almox_Neutro_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Neutro_Old.Name = "Txt_Id_Material_Almox_Neutro_Old"
        Me.Txt_Id_Material_Almox_Neutro_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Neutro_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Neutro_Old.TabIndex = 44
        Me.Txt_Id_Material_Almox_Neutro_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Neutro_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Neutro_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Ds_Material_Almox_Fase_Old
        '
        Me.Txt_Ds_Material_Almox_Fase_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Material_Almox_Fase_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Material_Almox_Fase_Old.Location = New System.Drawing.Point(204, 160)
        Me.Txt_Ds_Material_Almox_Fase_Old.MaxLength = 255
        Me.Txt_Ds_Material_Almox_Fase_Old.Name = "Txt_Ds_Material_Almox_Fase_Old"
        Me.Txt_Ds_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Ds_Material_Almox_Fase_Old.Size = New System.Drawing.Size(606, 23)
        Me.Txt_Ds_Material_Almox_Fase_Old.TabIndex = 40
        Me.Txt_Ds_Material_Almox_Fase_Old.TabStop = False
        '
        'Txt_Ds_Segmento_Condutor_Old
        '
        Me.Txt_Ds_Segmento_Condutor_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Ds_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Segmento_Condutor_Old.Location = New System.Drawing.Point(429, 136)
        Me.Txt_Ds_Segmento_Condutor_Old.MaxLength = 255
        Me.Txt_Ds_Segmento_Condutor_Old.Name = "Txt_Ds_Segmento_Condutor_Old"
        Me.Txt_Ds_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Ds_Segmento_Condutor_Old.Size = New System.Drawing.Size(477, 23)
        Me.Txt_Ds_Segmento_Condutor_Old.TabIndex = 37
        Me.Txt_Ds_Segmento_Condutor_Old.TabStop = False
        '
        'Txt_Id_Material_Almox_Fase_Old
        '
        Me.Txt_Id_Material_Almox_Fase_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Material_Almox_Fase_Old.Location = New System.Drawing.Point(73, 160)
        Me.Txt_Id_Material_Almox_Fase_Old.MaxLength = 20
        Me.Txt_Id_Material_Almox_Fase_Old.Name = "Txt_Id_Material_Almox_Fase_Old"
        Me.Txt_Id_Material_Almox_Fase_Old.ReadOnly = True
        Me.Txt_Id_Material_Almox_Fase_Old.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Material_Almox_Fase_Old.TabIndex = 39
        Me.Txt_Id_Material_Almox_Fase_Old.TabStop = False
        Me.Txt_Id_Material_Almox_Fase_Old.Text = "0"
        Me.Txt_Id_Material_Almox_Fase_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Segmento_Condutor_Old
        '
        Me.Lbl_Segmento_Condutor_Old.AutoSize = True
        Me.Lbl_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Segmento_Condutor_Old.Location = New System.Drawing.Point(6, 140)
        Me.Lbl_Segmento_Condutor_Old.Name = "Lbl_Segmento_Condutor_Old"
        Me.Lbl_Segmento_Condutor_Old.Size = New System.Drawing.Size(33, 15)
        Me.Lbl_Segmento_Condutor_Old.TabIndex = 34
        Me.Lbl_Segmento_Condutor_Old.Text = "Tipo:"
        Me.Lbl_Segmento_Condutor_Old.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old
        '
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Location = New System.Drawing.Point(375, 88)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.MaxLength = 255
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Name = "Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old"
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.ReadOnly = True
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.Size = New System.Drawing.Size(531, 23)
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabIndex = 21
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old.TabStop = False
        '
        'Txt_Sg_Segmento_Condutor_Old
        '
        Me.Txt_Sg_Segmento_Condutor_Old.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_Sg_Segmento_Condutor_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Segmento_Condutor_Old.Location = New System.Drawing.Point(204, 136)
        Me.Txt_Sg_Segmento_Condutor_Old.MaxLength = 100
        Me.Txt_Sg_Segmento_Condutor_Old.Name = "Txt_Sg_Segmento_Condutor_Old"
        Me.Txt_Sg_Segmento_Condutor_Old.ReadOnly = True
        Me.Txt_Sg_Segmento_Condutor_Old.Size = New System.Drawing.Size(224, 23)
        Me.Txt_Sg_Segmento_Condutor_Old.TabIndex = 36
        Me.Txt_Sg_Segmento_Condutor_Old.TabStop = False
        Me.Txt_Sg_Segmento_Condutor_Old.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Vl_Total_Kg_Neutro_Old
        '
        Me.Txt_Vl_Total_Kg_Neutro_Old.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Vl_Total_Kg_Neutro_Old.Location = New System.Drawing.Point(621, 112)
        Me.Txt_Vl_Total_Kg_Neutro_Old.MaxLength = 17
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
