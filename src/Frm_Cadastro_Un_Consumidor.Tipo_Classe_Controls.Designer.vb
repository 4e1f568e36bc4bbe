Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Ds_Tipo_Unidade_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Unidade_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unidade_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Unidade_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Classe As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Classe_Sub As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Classe_Sub As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Classe_Sub As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Classe_Sub As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Grupo_Tarifario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Grupo_Tarifario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Grupo_Tarifario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Grupo_Tarifario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Situacao_Un_Consumidor As System.Windows.Forms.Label
End Class
