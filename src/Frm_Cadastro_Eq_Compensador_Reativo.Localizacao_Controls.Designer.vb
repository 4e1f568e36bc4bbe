Partial Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ult_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_MCPSE As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Eq_Compensador_Reativo As System.Windows.Forms.Button

End Class
