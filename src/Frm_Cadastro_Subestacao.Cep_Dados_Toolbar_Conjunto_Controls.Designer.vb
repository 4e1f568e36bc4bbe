Partial Class Frm_Cadastro_Subestacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cep_Distrito As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Cep_Cidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cep_Logradouro As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Pri_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Distrito As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Cep_Bairro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Distrito As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cep_Cidade As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cep_Bairro As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Cep_Bairro As System.Windows.Forms.Button
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sigla As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sigla As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Barramento As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Alimentador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
End Class
