Partial Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox

    Friend WithEvents Btn_Reg_Ult_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Transformador As System.Windows.Forms.Button

    Friend WithEvents Btn_Cadastro_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Transformador As System.Windows.Forms.TextBox

    Friend WithEvents Btn_Reg_Ult_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fases_Polos As System.Windows.Forms.Button

    Friend WithEvents Btn_Cadastro_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fases_Polos As System.Windows.Forms.Button

    Friend WithEvents Btn_Reg_Ult_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.Button

    Friend WithEvents Btn_Cadastro_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Instalacao_Eq_Transformador As System.Windows.Forms.TextBox

    Friend WithEvents Btn_Reg_Ult_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Protecao As System.Windows.Forms.Button
End Class
