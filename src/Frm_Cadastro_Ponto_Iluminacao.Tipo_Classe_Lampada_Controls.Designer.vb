Partial Class Frm_Cadastro_Ponto_Iluminacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Ds_Tipo_Grupo_Tarifario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Grupo_Tarifario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Classe_Sub As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Classe_Sub As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Classe_Sub As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Sub As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Classe_Sub As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Classe As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Lampada As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Lampada As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Lampada As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Lampada As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Lampada As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Lampada As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Lampada As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Lampada As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Lampada As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Lampada As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Grupo_Tensao As System.Windows.Forms.Button
End Class
