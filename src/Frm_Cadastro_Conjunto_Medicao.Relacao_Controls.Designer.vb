Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Relacao_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Relacao_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Relacao_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Tensao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Transformacao As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Relacao_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Relacao_Transformacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Relacao_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Relacao_Transformacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Relacao_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Relacao_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Transformacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Relacao_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Relacao_Corrente As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Relacao_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label

End Class
