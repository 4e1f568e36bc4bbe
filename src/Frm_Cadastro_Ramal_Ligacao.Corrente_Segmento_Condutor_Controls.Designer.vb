Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Vl_Tracao_Projeto_Fase As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_Corrente As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_Corrente_Maxima As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Corrente_Maxima As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Corrente_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Corrente_Nominal As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_RN_XN_Neutro As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_XN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_XN As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_RN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_RN As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_R1_X1_Positiva As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_X1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_X1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R1 As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_R0_X0_Zero As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Vl_X0 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_X0 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R0 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R0 As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Segmento_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Segmento_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Segmento_Condutor As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Segmento_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Segmento_Condutor As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Segmento_Condutor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Segmento_Condutor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Segmento_Condutor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Segmento_Condutor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Segmento_Condutor As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Alimentador As Button

    Friend WithEvents Lbl_Distribuidora As Label

    Friend WithEvents Txt_Id_Un_Transformador As TextBox

    Friend WithEvents Lbl_Un_Transformador As Label
    Friend WithEvents Txt_Sg_Distribuidora As TextBox
    Friend WithEvents Btn_Localiza_Un_Transformador As Button
    Friend WithEvents Txt_Id_Distribuidora As TextBox
    Friend WithEvents Txt_Ds_Un_Transformador As TextBox
    Friend WithEvents Txt_Id_Subestacao As TextBox
    Friend WithEvents Txt_In_Un_Transformador As TextBox
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As Button
    Friend WithEvents Btn_Cadastro_Un_Transformador As Button
    Friend WithEvents Txt_Ds_Subestacao As TextBox
    Friend WithEvents Btn_Reg_Ant_Un_Transformador As Button
    Friend WithEvents Lbl_Alimentador As Label
    Friend WithEvents Btn_Reg_Prox_Un_Transformador As Button
End Class
