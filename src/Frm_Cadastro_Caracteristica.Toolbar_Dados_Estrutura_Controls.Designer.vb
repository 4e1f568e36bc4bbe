Partial Class Frm_Cadastro_Caracteristica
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
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Lbl_Estrutura_Tipo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Estrutura_Tipo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Estrutura_Tipo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Estrutura_Tipo As System.Windows.Forms.TextBox
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Cadastro_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Estrutura_Material As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Estrutura_Material As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Estrutura_Material As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Estrutura_Material As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Estrutura_Altura As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Estrutura_Altura As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Estrutura_Altura As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Estrutura_Altura As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Estrutura_Esforco As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Estrutura_Esforco As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Estrutura_Esforco As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Estrutura_Esforco As System.Windows.Forms.TextBox
End Class
