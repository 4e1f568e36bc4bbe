Partial Class Frm_Cadastro_Ponto_Iluminacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Conjunto As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_Outros As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_Logradouro As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Braco_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Braco_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Braco_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Braco_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Braco_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Braco_Luminaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Braco_Luminaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Braco_Luminaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Braco_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Braco_Luminaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Luminaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Luminaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Luminaria As System.Windows.Forms.TextBox
End Class
