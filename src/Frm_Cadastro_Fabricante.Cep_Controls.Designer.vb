Partial Class Frm_Cadastro_Fabricante
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Cep_Uf As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Cep_Uf As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Uf As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cep_Cidade As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Cep_Cidade As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Cidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cep_Distrito As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Cep_Distrito As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Distrito As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cep_Bairro As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Cep_Bairro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Bairro As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cep_Logradouro As System.Windows.Forms.Label
End Class
