Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Coordenadas As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Posicao_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Posicao_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_S_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_S_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_S_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_S_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_Posicao_1 As System.Windows.Forms.Label
    Friend WithEvents Btn_No_Carga As System.Windows.Forms.Button
    Friend WithEvents Txt_Posicao_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel_1 As System.Windows.Forms.TextBox
End Class
