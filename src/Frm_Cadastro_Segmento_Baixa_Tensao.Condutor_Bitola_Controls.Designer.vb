Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Cadastro_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Jumper_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Bitola_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Neutro As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Bitola_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Bitola_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Bitola_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Fase_3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Condutor_Bitola_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Condutor_Tpg_Bitola As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Ds_Condutor_Bitola_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Fase_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Condutor_Isolacao_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Isolacao_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Isolacao_Fase_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Isolacao_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Isolacao_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Isolacao_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Isolacao_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Isolacao_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Isolacao_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Jumper_Segmento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Jumper_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Condutor_Tpg_Outros As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents Lbl_Vl_Comprimento As System.Windows.Forms.Label
    Friend WithEvents Lbl_Qt_Fios As System.Windows.Forms.Label
    Friend WithEvents Txt_Qt_Fios As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Qt_Fases As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Comprimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Fases As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Jumper_Segmento As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox

End Class
