Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_MCPSE As System.Windows.Forms.TabPage
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Potencia_Aparente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Potencia_Aparente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Potencia_Aparente As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Tipo_Potencia_Aparente As System.Windows.Forms.TextBox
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
    Friend WithEvents Btn_Reg_Ult_Relacao_Corrente As System.Windows.Forms.Button
End Class
