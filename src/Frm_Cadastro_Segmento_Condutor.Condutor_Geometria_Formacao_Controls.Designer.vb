Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Btn_Reg_Ult_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Geometria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Geometria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Geometria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Geometria As System.Windows.Forms.TextBox
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Reg_Ult_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Formacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Formacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Formacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Formacao As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Material As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Condutor_Material_Neutro As System.Windows.Forms.Button
End Class
