Partial Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Cadastro_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Corrente As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Tipo_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Regulador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ligacao_Regulador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Regulador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Ligacao_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Relacao_Corrente_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Corrente_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Corrente_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Corrente_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Corrente_Primario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Corrente_Primario As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Relacao_Corrente_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Corrente_Primario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Relacao_Corrente_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Relacao_Corrente_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Corrente_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Corrente_Secundario As System.Windows.Forms.Button
End Class
