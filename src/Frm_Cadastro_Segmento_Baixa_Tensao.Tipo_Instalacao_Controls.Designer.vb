Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Sg_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Trecho_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Trecho_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Trecho_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Trecho_Segmento As System.Windows.Forms.Label
    Friend WithEvents Lbl_X3 As System.Windows.Forms.Label
    Friend WithEvents Txt_X3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_X2 As System.Windows.Forms.Label
    Friend WithEvents Txt_X2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_X1 As System.Windows.Forms.Label
    Friend WithEvents Txt_X1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Comprimento_Extra As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Comprimento_Extra As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Desativado As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Imobilizacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Desativacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Imobilizacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txt_Odi As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Odi As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Sc As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sc As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sc As System.Windows.Forms.Label
End Class
