Partial Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Tipo_Unidade_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unidade_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Unidade_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Unidade_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Unidade_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Unidade_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Txt_Qt_Fases As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Eq_Transformador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Consumidor As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ponto_Iluminacao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Txt_Id_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_In_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Un_Seccionador As System.Windows.Forms.Button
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

End Class
