Partial Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_T_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_T_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    Friend WithEvents Lbl_R_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_R_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_R_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_R_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lbl_Dt_Movimentacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Fabricacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Compra As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Movimentacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Fabricacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Compra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Consumidor As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Transformador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Seccionador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Regulador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Compensador_Reativo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Dwg_Ponto_Notavel_Estruturas As DataGridView
    Friend WithEvents Btn_Reg_Ult_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Instalacao As Button
    Friend WithEvents Txt_Sg_Tipo_Instalacao As TextBox
    Friend WithEvents Lbl_Tipo_Instalacao As Label
End Class
