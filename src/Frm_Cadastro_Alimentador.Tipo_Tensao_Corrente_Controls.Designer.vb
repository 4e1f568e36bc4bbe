Partial Class Frm_Cadastro_Alimentador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Sg_Tipo_Funcao_Alimentador As TextBox
    Friend WithEvents Txt_Ds_Tipo_Funcao_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Funcao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Funcao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Funcao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Funcao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Funcao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Funcao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Tensao_Nominal As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Tensao_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Tensao_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Tensao_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao_Nominal As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Tensao_Operacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Tensao_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Tensao_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Tensao_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao_Operacao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Corrente As Label
    Friend WithEvents Txt_Id_Tipo_Corrente As TextBox
    Friend WithEvents Txt_Vl_Tipo_Corrente As TextBox
    Friend WithEvents Txt_Ds_Tipo_Corrente As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Corrente As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Corrente As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Corrente As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Corrente As Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Corrente As Button
    Friend WithEvents Btn_Cadastro_Tipo_Corrente As Button
    Friend WithEvents Lbl_Relacao_Corrente As Label
End Class
