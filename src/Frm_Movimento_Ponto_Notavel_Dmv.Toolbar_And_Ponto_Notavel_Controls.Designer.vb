Partial Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Gbx_Ponto_Notavel_Retirar As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sg_Ponto_Notavel_Old As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Retirada As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Retirada As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txt_Ds_Ponto_Notavel_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Ponto_Notavel_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Ponto_Notavel_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Ponto_Notavel_Old As System.Windows.Forms.Label
    Friend WithEvents Gbx_Ponto_Notavel_Instalar As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sg_Ponto_Notavel_New As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Cadastro_Ponto_Notavel_New As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Ponto_Notavel_New As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Ponto_Notavel_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Ponto_Notavel_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Ponto_Notavel_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Ponto_Notavel_New As System.Windows.Forms.Label
    Friend WithEvents Gbx_Tipo_Pnt_Causas As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_Desativa As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Observacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Observacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Pnt_Causas As System.Windows.Forms.TextBox

End Class
