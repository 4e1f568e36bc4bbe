Partial Class Frm_Cadastro_Eq_Medidor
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
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Principal As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_Fase_Caracteristica As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Unidade As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Eq_Medidor As System.Windows.Forms.Button
End Class
