Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel

    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton

    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Principal As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Txt_Qt_Fases As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_S_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_S_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_F_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_S_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_S_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Qt_Fios As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Fios As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Trecho_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Trecho_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Trecho_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Trecho_Segmento As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
End Class
