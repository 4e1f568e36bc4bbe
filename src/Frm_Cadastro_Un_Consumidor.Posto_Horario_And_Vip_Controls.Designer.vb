Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_D_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_F_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_F_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_F_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_Conta As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Livro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Zona As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Zona As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Posto_Horario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Posto_Horario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Posto_Horario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Posto_Horario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Posto_Horario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Posto_Horario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Posto_Horario As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Posto_Horario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Posto_Horario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Posto_Horario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Vip As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Vip As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Vip As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Vip As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Vip As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Vip As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Vip As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Vip As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Vip As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Vip As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Posicao As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Ramal_Ligacao_Eq_Medidor As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Sg_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ramal_Ligacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ramal_Ligacao As System.Windows.Forms.TextBox
End Class
