Partial Class Frm_Cadastro_Alimentador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Potencia As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Relacao_Potencia As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Relacao_Potencia As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Barramento As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Barramento As System.Windows.Forms.TextBox
End Class
