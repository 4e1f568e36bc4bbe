Partial Class Frm_Cadastro_Ponto_Iluminacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Fonte As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Texto As System.Windows.Forms.Button
    Friend WithEvents Chk_Lampada_Medicao As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Reg_Ult_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Lbl_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Gbx_Dados_Tipo_Potencia_Iluminacao As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Periodicidade As System.Windows.Forms.Label
    Friend WithEvents Txt_Periodicidade As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Posicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao As System.Windows.Forms.Label
    Friend WithEvents Btn_Update_Address_Notable_Point As System.Windows.Forms.Button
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
    Friend WithEvents Btn_Reg_Ult_Reles As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Reles As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Reles As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Reles As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Reles As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Reles As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Reles As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Reles As System.Windows.Forms.TextBox

End Class
