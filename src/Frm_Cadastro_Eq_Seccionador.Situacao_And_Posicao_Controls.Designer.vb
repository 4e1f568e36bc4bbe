Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Localiza_Tipo_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Corrente As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Situacao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Situacao_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Situacao_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Posicao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Posicao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Posicao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Posicao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Posicao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Posicao_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Eq_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Posicao_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Posicao_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Posicao_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
End Class
