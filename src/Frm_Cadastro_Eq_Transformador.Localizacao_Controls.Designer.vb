Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Lbl_Alimentador As Windows.Forms.Label
    Friend WithEvents Btn_Localiza_Fabricante As Windows.Forms.Button
    Friend WithEvents Txt_Id_Fabricante As Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Alimentador As Windows.Forms.TextBox
    Friend WithEvents Lbl_Fabricante As Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Lbl_Conjunto_Eletrico As Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Proprietario As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As Windows.Forms.Button
    Friend WithEvents Txt_Id_Alimentador As Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Proprietario As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As Windows.Forms.Button
    Friend WithEvents Txt_Id_Proprietario As Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Subestacao As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As Windows.Forms.Button
    Friend WithEvents Txt_Sg_Subestacao As Windows.Forms.TextBox
    Friend WithEvents Lbl_Subestacao As Windows.Forms.Label
    Friend WithEvents Txt_Ds_Subestacao As Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Subestacao As Windows.Forms.Button
    Friend WithEvents Txt_Id_Subestacao As Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Distribuidora As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Distribuidora As Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Distribuidora As Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Distribuidora As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Distribuidora As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Distribuidora As Windows.Forms.Button
End Class
