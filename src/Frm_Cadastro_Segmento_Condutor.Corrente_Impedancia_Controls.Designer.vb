Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Condutor_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Condutor_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Dados_Corrente As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_Corrente_Maxima As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Corrente_Maxima As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Corrente_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Corrente_Nominal As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_R1_X1_Positiva As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_X1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_X1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Fator_Conversao_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Fator_Conversao_Fase As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Gbx_Dados_RN_XN_Neutro As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_XN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_XN As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_RN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_RN As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_R0_X0_Zero As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_X0 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_X0 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R0 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R0 As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_Tracao_Projeto As System.Windows.Forms.GroupBox
End Class
