Partial Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Ligacao_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Eq_Compensador_Reativo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tcl_Dados_Tpg_Coordenadas As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Posicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Posicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Angulo_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Fonte As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Txt_T_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Angulo As System.Windows.Forms.TextBox
End Class
