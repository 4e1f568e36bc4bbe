Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_MCPSE As System.Windows.Forms.TabPage
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Segmento_Condutor As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Segmento_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ant_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Tipo_Natureza_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Natureza_Segmento As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Condutor_Isolacao_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Segmento_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Segmento_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Tipo_Natureza_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Natureza_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Condutor As System.Windows.Forms.TabControl
End Class
