Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Condutor_Isolacao_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Isolacao_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Isolacao_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Isolacao_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Isolacao_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Isolacao_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Isolacao_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Bitola As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Condutor_Bitola_Neutro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Bitola_Neutro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Bitola_Neutro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Bitola_Neutro As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Bitola_Neutro As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Bitola_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Neutro As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Bitola_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Bitola_Neutro As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Bitola_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Condutor_Bitola_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Bitola_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Bitola_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Bitola_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Bitola_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Bitola_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Fase_3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Bitola_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Bitola_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Bitola_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Condutor_Bitola_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Bitola_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Bitola_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Bitola_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Bitola_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Bitola_Fase_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Bitola_Fase_2 As System.Windows.Forms.Button
End Class
