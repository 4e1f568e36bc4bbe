Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Tensao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Tensao_Primaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Tensao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Tensao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Tensao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Tensao_Secundaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Tensao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Tensao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Tensao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Tensao_Terciaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Tensao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Tensao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Inspencao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Movimentacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Compra As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Fabricacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Inspencao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Movimentacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Compra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Fabricacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Nr_Serie As System.Windows.Forms.Label
    Friend WithEvents Lbl_Modelo As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Serie As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Modelo As System.Windows.Forms.TextBox
End Class
