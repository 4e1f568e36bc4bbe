Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Protecao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Protecao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Protecao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Protecao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Perdas_Trafo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Perdas_Trafo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Perdas_Trafo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Perdas_Trafo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Perdas_Trafo As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Perdas_Trafo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Perdas_Trafo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Perdas_Trafo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Perdas_Trafo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Perdas_Trafo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Enrolamento_Secundario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Enrolamento_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Enrolamento_Primario_Secundario As System.Windows.Forms.Label
    Friend WithEvents Lbl_X3 As System.Windows.Forms.Label
    Friend WithEvents Txt_X3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_X2 As System.Windows.Forms.Label
    Friend WithEvents Txt_X2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_X1 As System.Windows.Forms.Label
    Friend WithEvents Txt_X1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Pw_Cobre As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Pw_Cobre As System.Windows.Forms.Label
    Friend WithEvents Txt_Pw_Ferro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Pw_Ferro As System.Windows.Forms.Label
    Friend WithEvents Txt_Massa As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Massa As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Eq_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Eq_Transformador As System.Windows.Forms.Button
End Class
