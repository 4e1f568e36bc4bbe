Partial Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Classe_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Qt_Fases As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Txt_F_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_F_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_F_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Lbl_F_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
End Class
