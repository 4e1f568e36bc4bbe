Partial Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tsp_Barra_Opcoes As ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As ToolStripButton
    Friend WithEvents Sts_Barra_Situacao As StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As ToolStripStatusLabel
    Friend WithEvents Ttp_TextoAjuda As ToolTip
    Friend WithEvents Gbx_Dados As GroupBox
    Friend WithEvents Tcl_Dados As TabControl
    Friend WithEvents Tcl_Dados_Tpg_Principal As TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As Button
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Lbl_Tipo_Classe_Tensao As Label
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As Button
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Eq_Regulador As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Eq_Regulador As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Eq_Regulador As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Eq_Regulador As Button
    Friend WithEvents Btn_Cadastro_Tipo_Eq_Regulador As Button
    Friend WithEvents Txt_Sg_Tipo_Eq_Regulador As TextBox
    Friend WithEvents Lbl_Tipo_Eq_Regulador As Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Regulador As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Eq_Regulador As Button
    Friend WithEvents Txt_Id_Tipo_Eq_Regulador As TextBox
End Class
