Partial Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Tipo_Posto_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Posto_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Posto_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Posto_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Posto_Transformacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Posto_Transformacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Posto_Transformacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Posto_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Posto_Transformacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Configuracao_Circuito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Configuracao_Circuito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Configuracao_Circuito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Configuracao_Circuito As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Configuracao_Circuito As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Configuracao_Circuito As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Configuracao_Circuito As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Configuracao_Circuito As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Configuracao_Circuito As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Configuracao_Circuito As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Outros As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Ligacao_Interna_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Label
End Class
