Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Situacao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Situacao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Situacao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Lbl_Posicao_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Posicao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Posicao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Posicao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Posicao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Posicao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Posicao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Posicao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Posicao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Posicao_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
End Class
