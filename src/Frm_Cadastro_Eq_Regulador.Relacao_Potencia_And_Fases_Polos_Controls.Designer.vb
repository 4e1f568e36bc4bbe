Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Situacao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Situacao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Potencia As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Relacao_Potencia As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Relacao_Potencia As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Relacao_Potencia As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Outros As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Dtp_Dt_Manutencao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Manutencao As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Txt_Vl_Tr As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Tr As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Instalacao As System.Windows.Forms.Button
End Class
