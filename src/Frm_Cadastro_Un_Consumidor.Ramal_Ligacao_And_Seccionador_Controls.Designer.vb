Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Localiza_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Vl_Comprimento As System.Windows.Forms.Label
    Friend WithEvents Lbl_Qt_Fios As System.Windows.Forms.Label
    Friend WithEvents Txt_Qt_Fios As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Qt_Fases As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Comprimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_In_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Sistema_Atendimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Sistema_Atendimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Sistema_Atendimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Sistema_Atendimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Sistema_Atendimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Sistema_Atendimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Sistema_Atendimento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Sistema_Atendimento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Sistema_Atendimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Sistema_Atendimento As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Rota As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Rota As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Padrao_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Padrao_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Padrao_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Padrao_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Padrao_Medicao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Padrao_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Padrao_Medicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Padrao_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Padrao_Medicao As System.Windows.Forms.Button
End Class
