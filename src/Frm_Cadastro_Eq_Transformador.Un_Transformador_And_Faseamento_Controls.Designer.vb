Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Tipo_Ligacao_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Ligacao_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_In_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Faseamento_Tensao As System.Windows.Forms.TabPage
    Friend WithEvents Gbx_Dados_Eletricos_Fases As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.TextBox
End Class
