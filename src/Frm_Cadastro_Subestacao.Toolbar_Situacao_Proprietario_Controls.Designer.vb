Partial Class Frm_Cadastro_Subestacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Principal As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Vl_R1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Uso_Mutuo As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Situacao_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Situacao_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Situacao_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Situacao_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Tipo_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Subestacao As System.Windows.Forms.Button
End Class
