Partial Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ult_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Cep_Cidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Cidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Cep_Cidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cep_Cidade As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Cep_Uf As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Uf As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Cep_Uf As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cep_Uf As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_Estruturas As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_UsuoMutuo As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_PontosApoio As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Qt_Uso_Mutuo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Uso_Mutuo As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_MCPSE As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Nr_Serie As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Serie As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Cep_Uf As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tcl_Dados_Tpg_Coordenadas As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Angulo_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Real As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Txt_T_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Angulo As System.Windows.Forms.TextBox
End Class
