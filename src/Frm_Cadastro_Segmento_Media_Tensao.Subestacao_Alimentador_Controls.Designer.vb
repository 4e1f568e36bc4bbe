Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_Condutores As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_MCPSE As System.Windows.Forms.TabPage
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Jumper_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Jumper_Segmento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Jumper_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Jumper_Segmento As System.Windows.Forms.Button
End Class
