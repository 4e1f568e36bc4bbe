Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tcl_Dados_Tpg_MCPSE As TabPage
    Friend WithEvents Chk_Ativo As CheckBox
    Friend WithEvents Txt_Descricao As TextBox
    Friend WithEvents Lbl_Descricao As Label
    Friend WithEvents Txt_Id As TextBox
    Friend WithEvents Lbl_Id As Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Tap As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tap As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tap As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tap As Button
    Friend WithEvents Btn_Cadastro_Tipo_Tap As Button
    Friend WithEvents Txt_Vl_Tipo_Tap As TextBox
    Friend WithEvents Lbl_Tipo_Tap As Label
    Friend WithEvents Txt_Ds_Tipo_Tap As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tap As Button
    Friend WithEvents Txt_Id_Tipo_Tap As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As Button
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Lbl_Tipo_Classe_Tensao As Label
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As Button
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Btn_Reg_Ult_Posicao_Eq_Transformador As Button
    Friend WithEvents Btn_Reg_Pri_Posicao_Eq_Transformador As Button
    Friend WithEvents Btn_Reg_Prox_Posicao_Eq_Transformador As Button
    Friend WithEvents Btn_Reg_Ant_Posicao_Eq_Transformador As Button
    Friend WithEvents Btn_Cadastro_Posicao_Eq_Transformador As Button
    Friend WithEvents Txt_Sg_Posicao_Eq_Transformador As TextBox
    Friend WithEvents Lbl_Posicao_Eq_Transformador As Label
    Friend WithEvents Txt_Ds_Posicao_Eq_Transformador As TextBox
    Friend WithEvents Btn_Localiza_Posicao_Eq_Transformador As Button
    Friend WithEvents Txt_Id_Posicao_Eq_Transformador As TextBox
    Friend WithEvents Gbx_Dados_Eletricos_Tensao_Nominal As GroupBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao_Primaria As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao_Primaria As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao_Primaria As Button
End Class
