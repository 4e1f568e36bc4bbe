Partial Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Instalacao As Button
    Friend WithEvents Txt_Sg_Tipo_Instalacao As TextBox
    Friend WithEvents Lbl_Tipo_Instalacao As Label
    Friend WithEvents Txt_Ds_Tipo_Instalacao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Instalacao As Button
    Friend WithEvents Txt_Id_Tipo_Instalacao As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fases_Polos As Button
    Friend WithEvents Btn_Cadastro_Tipo_Fases_Polos As Button
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fases_Polos As Button
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As TextBox
    Friend WithEvents Lbl_X3 As Label
    Friend WithEvents Txt_X3 As TextBox
    Friend WithEvents Lbl_X2 As Label
    Friend WithEvents Txt_X2 As TextBox
    Friend WithEvents Lbl_X1 As Label
    Friend WithEvents Txt_X1 As TextBox
    Friend WithEvents Lbl_Vl_Comprimento_Extra As Label
    Friend WithEvents Txt_Vl_Comprimento_Extra As TextBox
    Friend WithEvents Lbl_Dt_Desativado As Label
    Friend WithEvents Lbl_Dt_Imobilizacao As Label
    Friend WithEvents Dtp_Dt_Desativacao As DateTimePicker
    Friend WithEvents Dtp_Dt_Imobilizacao As DateTimePicker
    Friend WithEvents Lbl_Vl_Total_Kg_Neutro As Label
    Friend WithEvents Txt_Vl_Total_Kg_Neutro As TextBox
    Friend WithEvents Lbl_Vl_Total_Kg_Fase As Label
    Friend WithEvents Txt_Vl_Total_Kg_Fase As TextBox
    Friend WithEvents Lbl_Vl_Total_Comprimento As Label
    Friend WithEvents Txt_Vl_Total_Comprimento As TextBox
    Friend WithEvents Txt_Id_Situacao_Segmento_Media_Tensao As TextBox
    Friend WithEvents Txt_Sg_Situacao_Segmento_Media_Tensao As TextBox
    Friend WithEvents Lbl_Situacao_Segmento_Media_Tensao As Label
    Friend WithEvents Txt_Ds_Situacao_Segmento_Media_Tensao As TextBox
End Class
