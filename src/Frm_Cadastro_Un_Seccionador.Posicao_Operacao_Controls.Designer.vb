Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Unidade As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Situacao_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Situacao_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Situacao_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Situacao_Un_Seccionador As System.Windows.Forms.TextBox
End Class
