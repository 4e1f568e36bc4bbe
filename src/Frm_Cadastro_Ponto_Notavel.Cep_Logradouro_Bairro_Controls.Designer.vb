Partial Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Tipo_Ponto_Notavel As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ponto_Notavel As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ponto_Notavel As Button
    Friend WithEvents Btn_Cadastro_Tipo_Ponto_Notavel As Button
    Friend WithEvents Txt_Sg_Tipo_Ponto_Notavel As TextBox
    Friend WithEvents Lbl_Tipo_Ponto_Notavel As Label
    Friend WithEvents Txt_Ds_Tipo_Ponto_Notavel As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ponto_Notavel As Button
    Friend WithEvents Txt_Id_Tipo_Ponto_Notavel As TextBox
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As TabPage
    Friend WithEvents Btn_Reg_Ult_Cep_Logradouro As Button
    Friend WithEvents Btn_Reg_Pri_Cep_Logradouro As Button
    Friend WithEvents Btn_Reg_Prox_Cep_Logradouro As Button
    Friend WithEvents Btn_Reg_Ant_Cep_Logradouro As Button
    Friend WithEvents Btn_Cadastro_Cep_Logradouro As Button
    Friend WithEvents Txt_Ds_Cep_Logradouro As TextBox
    Friend WithEvents Btn_Localiza_Cep_Logradouro As Button
    Friend WithEvents Txt_Id_Cep_Logradouro As TextBox
    Friend WithEvents Lbl_Cep_Logradouro As Label
    Friend WithEvents Btn_Reg_Ult_Cep_Bairro As Button
    Friend WithEvents Btn_Reg_Pri_Cep_Bairro As Button
    Friend WithEvents Btn_Reg_Prox_Cep_Bairro As Button
    Friend WithEvents Btn_Reg_Ant_Cep_Bairro As Button
    Friend WithEvents Btn_Cadastro_Cep_Bairro As Button
    Friend WithEvents Txt_Ds_Cep_Bairro As TextBox
    Friend WithEvents Btn_Localiza_Cep_Bairro As Button
    Friend WithEvents Txt_Id_Cep_Bairro As TextBox
    Friend WithEvents Lbl_Cep_Bairro As Label
    Friend WithEvents Btn_Reg_Ult_Cep_Distrito As Button
    Friend WithEvents Btn_Reg_Pri_Cep_Distrito As Button
    Friend WithEvents Btn_Reg_Prox_Cep_Distrito As Button
    Friend WithEvents Btn_Reg_Ant_Cep_Distrito As Button
    Friend WithEvents Btn_Cadastro_Cep_Distrito As Button
    Friend WithEvents Txt_Ds_Cep_Distrito As TextBox
    Friend WithEvents Btn_Localiza_Cep_Distrito As Button
    Friend WithEvents Txt_Id_Cep_Distrito As TextBox
    Friend WithEvents Lbl_Cep_Distrito As Label
End Class
