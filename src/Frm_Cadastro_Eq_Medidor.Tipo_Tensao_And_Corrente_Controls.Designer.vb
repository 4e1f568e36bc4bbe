Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Tipo_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Corrente_Nominal As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Tipo_Corrente_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Corrente_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Corrente_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Corrente_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Corrente_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Corrente_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Corrente_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Corrente_Nominal As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Corrente_Nominal As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Corrente_Maxima As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Tipo_Corrente_Maxima As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Corrente_Maxima As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Corrente_Maxima As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Corrente_Maxima As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Corrente_Maxima As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Corrente_Maxima As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Corrente_Maxima As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Corrente_Maxima As System.Windows.Forms.Button
End Class
