Partial Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Txt_T_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_T_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Desativacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Desativacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Chk_Corta_Circuito As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Nr_Placa As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Placa As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Valores As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Impedancia_Aterramento As System.Windows.Forms.Label
    Friend WithEvents Lbl_X3 As System.Windows.Forms.Label
    Friend WithEvents Txt_X3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_X2 As System.Windows.Forms.Label
    Friend WithEvents Txt_X2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_X1 As System.Windows.Forms.Label
    Friend WithEvents Txt_X1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Arquivo_Simbologia As System.Windows.Forms.TextBox
    Friend WithEvents Chk_Cia As System.Windows.Forms.CheckBox
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Eq_Seccionador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tcl_Dados_Tpg_Carregamento As System.Windows.Forms.TabPage
    Friend WithEvents Tlp_Un_Consumidor As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Dtp_Carregamento_Ini As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tsp_Un_Consumidor As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Carrega As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Imprime As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Un_Consumidor_Tsb_Exporta As System.Windows.Forms.ToolStripButton
    Friend WithEvents Pnl_Un_Consumidor As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Carregamento_Ini As System.Windows.Forms.Label
    Friend WithEvents Dtp_Carregamento_Fim As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Carregamento_Fim As System.Windows.Forms.Label
End Class
