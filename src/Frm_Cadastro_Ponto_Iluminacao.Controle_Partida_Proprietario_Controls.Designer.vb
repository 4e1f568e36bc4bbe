Partial Class Frm_Cadastro_Ponto_Iluminacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Localiza_Tipo_Luminaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Luminaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Controle_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Controle_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Controle_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Controle_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Controle_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Controle_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Controle_Iluminacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Controle_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Controle_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Controle_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Eq_Partida_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_Potencia As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Potencia_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Potencia_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Potencia_Iluminacao As System.Windows.Forms.Button
End Class
