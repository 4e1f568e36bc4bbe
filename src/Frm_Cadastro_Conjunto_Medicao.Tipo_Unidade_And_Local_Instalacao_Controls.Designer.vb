Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ult_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Unidade As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Unidade As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Conjunto_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Conjunto_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Conjunto_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Conjunto_Medicao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Conjunto_Medicao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Conjunto_Medicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Conjunto_Medicao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Local_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Local_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Local_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Local_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Local_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Local_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Local_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Local_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Local_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Local_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Posicao_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Conjunto_Medicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Posicao_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Situacao_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Posicao_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Conjunto_Medicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Conjunto_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Posicao_Conjunto_Medicao As System.Windows.Forms.Button
End Class
