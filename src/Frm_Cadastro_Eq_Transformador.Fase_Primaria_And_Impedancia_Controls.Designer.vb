Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Outros As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Vl_Impedacia As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Impedancia As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Reatancia_Sec_Ter As System.Windows.Forms.Label
    Friend WithEvents Lbl_Reatancia_Pri_Ter As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Xlt As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Xht As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Xhl As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Reatancia_Pri_Sec As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Resistencia As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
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
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
End Class
