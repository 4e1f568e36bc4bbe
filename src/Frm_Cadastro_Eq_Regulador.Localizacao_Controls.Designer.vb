Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Btn_Localiza_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Fabricante As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
End Class
