Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ult_Un_Regulador As Button
    Friend WithEvents Btn_Reg_Pri_Un_Regulador As Button
    Friend WithEvents Btn_Reg_Prox_Un_Regulador As Button
    Friend WithEvents Btn_Reg_Ant_Un_Regulador As Button
    Friend WithEvents Btn_Cadastro_Un_Regulador As Button
    Friend WithEvents Txt_In_Un_Regulador As TextBox
    Friend WithEvents Lbl_Un_Regulador As Label
    Friend WithEvents Txt_Ds_Un_Regulador As TextBox
    Friend WithEvents Btn_Localiza_Un_Regulador As Button
    Friend WithEvents Txt_Id_Un_Regulador As TextBox
    Friend WithEvents Tcl_Dados_Tpg_Faseamento As TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria As Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Secundaria As Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Secundaria As TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Secundaria As Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Secundaria As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Secundaria As Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Secundaria As TextBox
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Primaria As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria As Button
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Primaria As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria As Button
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Primaria As TextBox
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria As Button
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Primaria As Label
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria As Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Primaria As TextBox
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Primaria As Button
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As TabPage
    Friend WithEvents Lbl_Numero_Serie As Label
    Friend WithEvents Lbl_Modelo As Label
    Friend WithEvents Txt_Nr_Serie As TextBox
    Friend WithEvents Txt_Modelo As TextBox
    Friend WithEvents Btn_Reg_Ult_Alimentador As Button
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As TextBox
    Friend WithEvents Btn_Reg_Pri_Alimentador As Button
    Friend WithEvents Btn_Reg_Ult_Fabricante As Button
End Class
