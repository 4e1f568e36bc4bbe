Partial Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Conjunto As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Unidade As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Posto_Transformacao As System.Windows.Forms.Button
End Class
