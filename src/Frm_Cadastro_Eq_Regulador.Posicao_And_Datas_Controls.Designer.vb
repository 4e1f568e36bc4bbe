Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Corrente As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_R As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Xhl As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Reatancia_Pri_Sec As System.Windows.Forms.Label
    Friend WithEvents Lbl_Vl_Resistencia As System.Windows.Forms.Label
    Friend WithEvents Txt_Qt_Fases As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Movimentacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Inspencao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Fabricacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Compra As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Movimentacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Fabricacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Inspencao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Compra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Pw_Ferro As System.Windows.Forms.Label
    Friend WithEvents Txt_Pw_Ferro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Pw_Cobre As System.Windows.Forms.Label
    Friend WithEvents Txt_Pw_Cobre As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Posicao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Posicao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Posicao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Posicao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Posicao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Posicao_Eq_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Eq_Regulador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Posicao_Eq_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Situacao_Eq_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Posicao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Situacao_Eq_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Posicao_Eq_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Regulador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Eq_Regulador As System.Windows.Forms.Button
End Class
