Partial Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Condutor_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Neutro As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Condutor_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Fase_3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Condutor_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Fase_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Condutor_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Condutor_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Condutor_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Condutor_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Condutor_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Condutor_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Condutor_Material_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Condutor_Material_Fase_1 As System.Windows.Forms.Button

End Class
