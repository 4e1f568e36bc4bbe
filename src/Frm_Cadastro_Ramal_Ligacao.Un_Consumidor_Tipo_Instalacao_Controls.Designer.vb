Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Ponto_Notavel_1 As TextBox
    Friend WithEvents Btn_No_Fonte As Button
    Friend WithEvents Txt_F_Nox As TextBox
    Friend WithEvents Lbl_F_Nox As Label
    Friend WithEvents Txt_F_Noy As TextBox
    Friend WithEvents Lbl_F_Noy As Label
    Friend WithEvents Tcl_Dados_Tpg_MCPSE As TabPage
    Friend WithEvents Lbl_Dt_Retirado As Label
    Friend WithEvents Dtp_Dt_Retirado As DateTimePicker
    Friend WithEvents Lbl_Dt_Instalacao As Label
    Friend WithEvents Dtp_Dt_Instalacao As DateTimePicker
    Friend WithEvents Tcl_Dados_Tpg_Un_Consumidor As TabPage
    Friend WithEvents Dwg_Vw_UnC_Rl As DataGridView
    Friend WithEvents Tsp_Vw_UnC_Rl As ToolStrip
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsl_Qtd_Total As ToolStripLabel
    Friend WithEvents Tsp_Vw_UnC_Rl_Tst_Qtd_Total As ToolStripTextBox
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao As ToolStripDropDownButton
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar As ToolStripMenuItem
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir As ToolStripMenuItem
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar As ToolStripMenuItem
    Friend WithEvents Btn_Reg_Ult_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Cadastro_Tipo_Fases_Polos As Button
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fases_Polos As Button
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Instalacao As Button
    Friend WithEvents Txt_Sg_Tipo_Instalacao As TextBox
    Friend WithEvents Lbl_Tipo_Instalacao As Label
    Friend WithEvents Txt_Ds_Tipo_Instalacao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Instalacao As Button
End Class
