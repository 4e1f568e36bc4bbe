Partial Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Pnt_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Pnt_Movimento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Pnt_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Tipo_Pnt_Causas As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Pnt_Causas As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Pnt_Mov_Clas As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Pnt_Mov_Clas As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Mov_Clas As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Dt_Instalacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Retirado_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirado_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Instalacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Retirado_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirado_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Situacao_Eq_Transformador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Eq_Transformador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Transformador_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Transformador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Posicao_Eq_Transformador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Posicao_Eq_Transformador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Eq_Transformador_Old As System.Windows.Forms.Label
End Class
