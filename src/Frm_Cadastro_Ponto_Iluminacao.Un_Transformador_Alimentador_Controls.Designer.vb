Partial Class Frm_Cadastro_Ponto_Iluminacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Cep_Cidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cep_Logradouro As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Pri_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Cep_Bairro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Distrito As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cep_Cidade As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cep_Bairro As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_In_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Transformador As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
End Class
