Partial Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Tipo_Pnt_Causas As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Os_Comercial As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Class_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sequencia_Os As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Sub_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Tipo_Pnt_Movimento As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Pnt_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Pnt_Movimento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Pnt_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Tipo_Pnt_Mov_Clas As System.Windows.Forms.GroupBox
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
    Friend WithEvents Lbl_Sequencia_Os As System.Windows.Forms.Label
    Friend WithEvents Gbx_Pat As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Dt_Termino As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Dt_Inicio As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Pat As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Pat As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Pat As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Pat As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Pat As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Termino As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Inicio As System.Windows.Forms.Label
    Friend WithEvents Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Pat_Det_Old As System.Windows.Forms.Label
End Class
