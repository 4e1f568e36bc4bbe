Partial Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Sg_Tipo_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Tempo_Religamento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Manutencao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tempo_Religamento As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Manutencao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Movimentacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Inspencao As System.Windows.Forms.Label
    Friend WithEvents Txt_Qt_Fases As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Fabricacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Compra As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Movimentacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Fabricacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Inspencao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Compra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Classe_Tensao As System.Windows.Forms.Label
End Class
