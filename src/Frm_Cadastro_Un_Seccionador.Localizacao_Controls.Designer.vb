Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao As Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao As Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao As Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Alimentador As Windows.Forms.Button
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Alimentador As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Regiao As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Lbl_Alimentador As Windows.Forms.Label
    Friend WithEvents Btn_Localiza_Regiao As Windows.Forms.Button
    Friend WithEvents Txt_Id_Regiao As Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Alimentador As Windows.Forms.TextBox
    Friend WithEvents Lbl_Regiao As Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As Windows.Forms.Button
    Friend WithEvents Lbl_Conjunto As Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Proprietario As Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As Windows.Forms.Button
    Friend WithEvents Txt_Id_Alimentador As Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Proprietario As Windows.Forms.Button
End Class
