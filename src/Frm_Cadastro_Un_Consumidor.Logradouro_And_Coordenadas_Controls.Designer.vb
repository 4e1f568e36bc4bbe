Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Txt_Id_Cep_Logradouro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Logradouro As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Txt_Complemento_Endereco As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Complemento_Logradouro As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Endereco As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Numero_Logradouro As System.Windows.Forms.Label
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Angulo_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Fonte As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Txt_T_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_T_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Nox As System.Windows.Forms.Label
End Class
