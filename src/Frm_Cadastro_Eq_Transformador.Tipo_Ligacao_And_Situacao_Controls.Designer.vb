Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Ligacao_Ventilacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Ventilacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Ventilacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Situacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Ligacao_Ventilacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Nucleo As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Nucleo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Situacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Nucleo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Nucleo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Nucleo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Nucleo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ligacao_Nucleo As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Situacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Nucleo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Situacao_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Nucleo As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Situacao_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Ligacao_Nucleo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Transformador As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Situacao_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Transformador As System.Windows.Forms.TextBox
End Class
