Partial Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Principal As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Caracteristica As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Caracteristica As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Caracteristica As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Caracteristica As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Caracteristica As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Caracteristica As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Caracteristica As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Caracteristica As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Caracteristica As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Caracteristica As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Ponto_Notavel As System.Windows.Forms.Button
End Class
