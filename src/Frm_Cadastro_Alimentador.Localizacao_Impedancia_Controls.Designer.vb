Partial Class Frm_Cadastro_Alimentador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Sg_Barramento As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Barramento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Barramento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Barramento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Barramento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Barramento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Barramento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Barramento As System.Windows.Forms.Button
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Situacao_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Situacao_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Situacao_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Situacao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Gbx_Dados_Impedancia_Positiva As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Vl_R_F0 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R_F0 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R_F1 As System.Windows.Forms.Label
End Class
