Partial Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'OBSERVACAO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Movimento = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Pat = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Outro_Laudo = New System.Windows.Forms.Button()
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
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Segmento_Media_Tensao_New = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Segmento_Media_Tensao_New = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ult_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Pri_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Prox_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Reg_Ant_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Cadastro_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Tipo_Pnt_Causas = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Segmento_Media_Tensao_Retirar = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Media_Tensao_Retirar = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Segmento_Media_Tensao_Instalar = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Media_Tensao_Instalar = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Remove_Segmento_Media_Tensao_Saida_Dmv = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Segmento_Media_Tensao_Old = New System.Windows.Forms.Button()
        Me.Btn_Localiza_Laudo_Almox = New System.Windows.Forms.Button()
        Me.Lbl_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Kg_Fase_New = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Fase_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Comprimento_New = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Comprimento_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Comprimento_New = New System.Windows.Forms.Label()
        Me.Txt_Vl_Comprimento_New = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fases_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases_New = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fios_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fios_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Segmento_Condutor_New = New System.Windows.Forms.Label()
        Me.Txt_Sg_Segmento_Condutor_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Fase_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Fase_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Neutro_New = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Validacao = New System.Windows.Forms.TabPage()
        Me.Tlp_Validacao = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Validacao_Requisicao = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Valida_Total_Instalar = New System.Windows.Forms.DataGridView()
        Me.Txt_Analise_Requisicao = New System.Windows.Forms.TextBox()
        Me.Tlp_Validacao_Laudo = New System.Windows.Forms.TableLayoutPanel()
        Me.Txt_Analise_Laudo = New System.Windows.Forms.TextBox()
        Me.Dwg_Valida_Total_Retirar = New System.Windows.Forms.DataGridView()
        Me.Sts_Barra_Situacao_Tssl_Ultima_Movimentacao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tcl_Dados_Tpg_Almoxarifado = New System.Windows.Forms.TabPage()
        Me.Tlp_Almoxarifado = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Saida_Almox = New System.Windows.Forms.Panel()
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Segmento_Media_Tensao_Saida_Dmv = New System.Windows.Forms.DataGridView()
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
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv = New System.Windows.Forms.DataGridView()
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Pnl_Laudo_Almox_Dados = New System.Windows.Forms.Panel()
        Me.Txt_Id_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Laudo = New System.Windows.Forms.Label()
        Me.Txt_Id_Ordem_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Laudo_Almox = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Ordem_Laudo_Almox = New System.Windows.Forms.Label()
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Kg_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Total_Comprimento_Old = New System.Windows.Forms.Label()
        Me.Txt_Vl_Total_Comprimento_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Vl_Comprimento_Old = New System.Windows.Forms.Label()
        Me.Txt_Vl_Comprimento_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Qt_Fases_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fases_Old = New System.Windows.Forms.Label()
        Me.Txt_Qt_Fios_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Qt_Fios_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Segmento_Condutor_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Segmento_Condutor_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Fase_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Material_Almox_Neutro_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Material_Almox_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Sequencia_Os = New System.Windows.Forms.Label()
        Me.Txt_Class_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Sequencia_Os = New System.Windows.Forms.TextBox()
        Me.Tcl_Dados_Tpg_Laudo = New System.Windows.Forms.TabPage()
        Me.Txt_Parecer = New System.Windows.Forms.TextBox()
        Me.Sts_Barra_Situacao = New System.Windows.Forms.StatusStrip()
        Me.Sts_Barra_Situacao_Tssl_Data_Cadastro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Txt_Id_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Pat = New System.Windows.Forms.TextBox()
        Me.Gbx_Segmento_Media_Tensao_Retirar = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Segmento_Media_Tensao_Old = New System.Windows.Forms.Label()
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Fator_Conversao_Neutro_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_Old = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Vl_Fator_Conversao_Fase_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_Old = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Retirada = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Sg_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_Old = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Sg_Segmento_Media_Tensao_Old = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Retirada = New System.Windows.Forms.Label()
        Me.Txt_Ds_Segmento_Media_Tensao_Old = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Segmento_Media_Tensao_Old = New System.Windows.Forms.Label()
        Me.Lbl_Id_Segmento_Media_Tensao_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Fator_Conversao_Fase_Old = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Fator_Conversao_Neutro_Old = New System.Windows.Forms.Label()
        Me.Txt_Sg_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Termino = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Inicio = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Pat = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Termino = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Inicio = New System.Windows.Forms.Label()
        Me.Tcl_Dados = New System.Windows.Forms.TabControl()
        Me.Tcl_Dados_Tpg_Principal = New System.Windows.Forms.TabPage()
        Me.Tlp_Segmento_Media_Tensao_Instalar = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Segmento_Media_Tensao_Instalar = New System.Windows.Forms.DataGridView()
        Me.Tlp_Segmento_Media_Tensao_Retirar = New System.Windows.Forms.TableLayoutPanel()
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action = New System.Windows.Forms.TableLayoutPanel()
        Me.Dwg_Segmento_Media_Tensao_Retirar = New System.Windows.Forms.DataGridView()
        Me.Gbx_Tipo_Pnt_Movimento = New System.Windows.Forms.GroupBox()
        Me.Gbx_Pat = New System.Windows.Forms.GroupBox()
        Me.Gbx_Tipo_Pnt_Mov_Clas = New System.Windows.Forms.GroupBox()
        Me.Txt_Sg_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Motivo_Movimento = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Motivo_Movimento = New System.Windows.Forms.TextBox()
        Me.Lbl_Observacao = New System.Windows.Forms.Label()
        Me.Txt_Observacao = New System.Windows.Forms.TextBox()
        Me.Gbx_Segmento_Media_Tensao_Instalar = New System.Windows.Forms.GroupBox()
        Me.Txt_Vl_Fator_Conversao_Neutro_New = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Situacao_Segmento_Media_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Situacao_Segmento_Media_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Situacao_Segmento_Media_Tensao_New = New System.Windows.Forms.Label()
        Me.Txt_Vl_Fator_Conversao_Fase_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Situacao_Segmento_Media_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Dt_Instalacao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Instalacao_New = New System.Windows.Forms.Label()
        Me.Txt_Dt_Retirado_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Dt_Retirado_New = New System.Windows.Forms.Label()
        Me.Txt_Pat_Det_Sub_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Pat_Det_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Pat_Det_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Modelo_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Txt_Pat_Det_Cod_Ordem_Bd_Vida_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Regiao_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Ds_Regiao_New = New System.Windows.Forms.TextBox()
        Me.Txt_Sg_Segmento_Media_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Sg_Segmento_Media_Tensao_New = New System.Windows.Forms.Label()
        Me.Lbl_Dt_Instalacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Instalacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Ds_Segmento_Media_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Segmento_Media_Tensao_New = New System.Windows.Forms.Label()
        Me.Txt_Id_Segmento_Media_Tensao_New = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Segmento_Media_Tensao_New = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Fator_Conversao_Neutro_New = New System.Windows.Forms.Label()
        Me.Lbl_Vl_Fator_Conversao_Fase_New = New System.Windows.Forms.Label()
        Me.Gbx_Tipo_Pnt_Causas = New System.Windows.Forms.GroupBox()
        Me.Chk_Desativa = New System.Windows.Forms.CheckBox()
        Me.Txt_Sg_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Lbl_Tipo_Pnt_Causas = New System.Windows.Forms.Label()
        Me.Txt_Ds_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Txt_Id_Tipo_Pnt_Causas = New System.Windows.Forms.TextBox()
        Me.Gbx_Os_Comercial = New System.Windows.Forms.GroupBox()
        Me.Txt_Id_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Status_Sub_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Txt_Status_Os_Comercial = New System.Windows.Forms.TextBox()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Tcl_Dados_Tpg_Validacao.SuspendLayout()
        Me.Tlp_Validacao.SuspendLayout()
        Me.Tlp_Validacao_Requisicao.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Validacao_Laudo.SuspendLayout()
        CType(Me.Dwg_Valida_Total_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcl_Dados_Tpg_Almoxarifado.SuspendLayout()
        Me.Tlp_Almoxarifado.SuspendLayout()
        Me.Pnl_Saida_Almox.SuspendLayout()
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv.SuspendLayout()
        Me.Tlp_Segmento_Media_Tensao_Saida_Dmv_Action.SuspendLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Saida_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Saida_Almox_Total.SuspendLayout()
        Me.Pnl_Saida_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox.SuspendLayout()
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv.SuspendLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Laudo_Dmv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Segmento_Media_Tensao_Laudo_Dmv_Action.SuspendLayout()
        Me.Pnl_Laudo_Almox_Dados.SuspendLayout()
        Me.Pnl_Laudo_Almox_Total.SuspendLayout()
        Me.Tcl_Dados_Tpg_Laudo.SuspendLayout()
        Me.Sts_Barra_Situacao.SuspendLayout()
        Me.Gbx_Segmento_Media_Tensao_Retirar.SuspendLayout()
        Me.Tcl_Dados.SuspendLayout()
        Me.Tcl_Dados_Tpg_Principal.SuspendLayout()
        Me.Tlp_Segmento_Media_Tensao_Instalar.SuspendLayout()
        Me.Tlp_Segmento_Media_Tensao_Instalar_Action.SuspendLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Instalar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tlp_Segmento_Media_Tensao_Retirar.SuspendLayout()
        Me.Tlp_Segmento_Media_Tensao_Retirar_Action.SuspendLayout()
        CType(Me.Dwg_Segmento_Media_Tensao_Retirar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbx_Tipo_Pnt_Movimento.SuspendLayout()
        Me.Gbx_Pat.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Mov_Clas.SuspendLayout()
        Me.Gbx_Segmento_Media_Tensao_Instalar.SuspendLayout()
        Me.Gbx_Tipo_Pnt_Causas.SuspendLayout()
        Me.Gbx_Os_Comercial.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(3, 3)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(948, 54)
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
        Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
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
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator1
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Name = "Tsp_Barra_Opcoes_Tss_Separator1"
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator1.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator2
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Name = "Tsp_Barra_Opcoes_Tss_Separator2"
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator2.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Anterior.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Proximo.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Visible = False
        '
        'Tsp_Barra_Opcoes_Tss_Separator3
        '
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Name = "Tsp_Barra_Opcoes_Tss_Separator3"
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Size = New System.Drawing.Size(6, 54)
        Me.Tsp_Barra_Opcoes_Tss_Separator3.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tss_Separator4.Visible = False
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
        Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = False
        '
        'Ttp_TextoAjuda
        '
        Me.Ttp_TextoAjuda.AutoPopDelay = 5000
        Me.Ttp_TextoAjuda.InitialDelay = 1000
        Me.Ttp_TextoAjuda.ReshowDelay = 500
        Me.Ttp_TextoAjuda.ShowAlways = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ult_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Name = "Btn_Reg_Pri_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Name = "Btn_Reg_Prox_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Name = "Btn_Reg_Ant_Tipo_Pnt_Movimento"
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Movimento
        '
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Name = "Btn_Cadastro_Tipo_Pnt_Movimento"
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Movimento
        '
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Name = "Btn_Localiza_Tipo_Pnt_Movimento"
        Me.Btn_Localiza_Tipo_Pnt_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Pnt_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Pat
        '
        Me.Btn_Cadastro_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Pat.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Pat.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Cadastro_Pat.Name = "Btn_Cadastro_Pat"
        Me.Btn_Cadastro_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Pat.TabIndex = 3
        Me.Btn_Cadastro_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Pat, "Cadastro")
        Me.Btn_Cadastro_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Pat
        '
        Me.Btn_Localiza_Pat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Pat.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Pat.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Pat.Name = "Btn_Localiza_Pat"
        Me.Btn_Localiza_Pat.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Pat.TabIndex = 2
        Me.Btn_Localiza_Pat.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Pat, "Localiza")
        Me.Btn_Localiza_Pat.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Outro_Laudo
        '
        Me.Btn_Localiza_Outro_Laudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Outro_Laudo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Localiza_Outro_Laudo.Image = My.Resources.Resources._22
        Me.Btn_Localiza_Outro_Laudo.Location = New System.Drawing.Point(185, 3)
        Me.Btn_Localiza_Outro_Laudo.Name = "Btn_Localiza_Outro_Laudo"
        Me.Btn_Localiza_Outro_Laudo.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Outro_Laudo.TabIndex = 2
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Outro_Laudo, "Localiza Outro Laudo")
        Me.Btn_Localiza_Outro_Laudo.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(297, 16)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ult_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabIndex = 6
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Motivo_Movimento, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(228, 16)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Name = "Btn_Reg_Pri_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabIndex = 3
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Motivo_Movimento, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(274, 16)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Name = "Btn_Reg_Prox_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabIndex = 5
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Motivo_Movimento, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Motivo_Movimento
        '
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(251, 16)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Name = "Btn_Reg_Ant_Tipo_Motivo_Movimento"
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabIndex = 4
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Motivo_Movimento, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Motivo_Movimento
        '
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(320, 16)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Name = "Btn_Cadastro_Tipo_Motivo_Movimento"
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabIndex = 7
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Motivo_Movimento, "Cadastro")
        Me.Btn_Cadastro_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Motivo_Movimento
        '
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Location = New System.Drawing.Point(205, 16)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Name = "Btn_Localiza_Tipo_Motivo_Movimento"
        Me.Btn_Localiza_Tipo_Motivo_Movimento.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabIndex = 2
        Me.Btn_Localiza_Tipo_Motivo_Movimento.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Motivo_Movimento, "Localiza")
        Me.Btn_Localiza_Tipo_Motivo_Movimento.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ult_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_ultimo
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(297, 40)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ult_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabIndex = 16
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas, "Último Registro")
        Me.Btn_Reg_Ult_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Pri_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_primeiro
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(228, 40)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Pri_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabIndex = 13
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas, "Primeiro Registro")
        Me.Btn_Reg_Pri_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Prox_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_proximo
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(274, 40)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Prox_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabIndex = 15
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas, "Próximo Registro")
        Me.Btn_Reg_Prox_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Reg_Ant_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.seta_anterior
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(251, 40)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Name = "Btn_Reg_Ant_Tipo_Pnt_Mov_Clas"
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabIndex = 14
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas, "Registro Anterior")
        Me.Btn_Reg_Ant_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(320, 40)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Name = "Btn_Cadastro_Tipo_Pnt_Mov_Clas"
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabIndex = 17
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas, "Cadastro")
        Me.Btn_Cadastro_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Tipo_Pnt_Mov_Clas
        '
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Location = New System.Drawing.Point(205, 40)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Name = "Btn_Localiza_Tipo_Pnt_Mov_Clas"
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabIndex = 12
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Localiza_Tipo_Pnt_Mov_Clas, "Localiza")
        Me.Btn_Localiza_Tipo_Pnt_Mov_Clas.UseVisualStyleBackColor = True
        '
        'Btn_Cadastro_Segmento_Media_Tensao_New
        '
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.Image = My.Resources.Resources.add1
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(228, 15)
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.Name = "Btn_Cadastro_Segmento_Media_Tensao_New"
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.TabIndex = 3
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.TabStop = False
        Me.Ttp_TextoAjuda.SetToolTip(Me.Btn_Cadastro_Segmento_Media_Tensao_New, "Cadastro")
        Me.Btn_Cadastro_Segmento_Media_Tensao_New.UseVisualStyleBackColor = True
        '
        'Btn_Localiza_Segmento_Media_Tensao_New
        '
        Me.Btn_Localiza_Segmento_Media_Tensao_New.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Localiza_Segmento_Media_Tensao_New.Image = My.Resources.Resources.search1
        Me.Btn_Localiza_Segmento_Media_Tensao_New.Location = New System.Drawing.Point(205, 15)
        Me.Btn_Localiza_Segmento_Media_Tensao_New.Name = "Btn_Localiza_Segmento_Media_Tensao_New"
        Me.Btn_Localiza_Segmento_Media_Tensao_New.Size = New System.Drawing.Size(23, 23)
        Me.Btn_Localiza_Segmento_Media_Tensao_New.TabIndex = 2
        Me.Btn_Localiza_Segmento_Media_Tensao_New.TabStop = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
