Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Modulo_Corte_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Modulo_Display_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Modulo_Display_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Modulo_Display_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Modulo_Display_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Modulo_Display_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Modulo_Display_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Modulo_Display_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Modulo_Display_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Modulo_Display_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Modulo_Display_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Comunicacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Outros As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Id_Situacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Situacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao As System.Windows.Forms.Button
End Class
