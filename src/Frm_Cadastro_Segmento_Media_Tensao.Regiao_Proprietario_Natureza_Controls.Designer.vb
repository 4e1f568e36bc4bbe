Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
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
    Friend WithEvents Btn_Reg_Ult_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Natureza_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Natureza_Segmento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Natureza_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Natureza_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_F_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_F_Nox As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
End Class
