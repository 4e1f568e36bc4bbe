Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Fase_Conexao As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Jumper_Segmento As System.Windows.Forms.Button
End Class
