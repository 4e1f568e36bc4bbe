Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Pri_Posicao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Reg_Prox_Posicao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Reg_Ant_Posicao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Cadastro_Posicao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Localiza_Posicao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Localiza_Situacao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Cadastro_Situacao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Reg_Ult_Situacao_Conjunto_Medicao As Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Conjunto_Medicao As Button
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As Button
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Lbl_Tipo_Classe_Tensao As Label
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As Button
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Txt_Id_Tipo_Meio_Isolante As TextBox
    Friend WithEvents Btn_Reg_Ant_Tipo_Meio_Isolante As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Meio_Isolante As Button
    Friend WithEvents Btn_Cadastro_Tipo_Meio_Isolante As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Meio_Isolante As Button
    Friend WithEvents Txt_Sg_Tipo_Meio_Isolante As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Meio_Isolante As Button
    Friend WithEvents Btn_Localiza_Tipo_Meio_Isolante As Button
    Friend WithEvents Txt_Ds_Tipo_Meio_Isolante As TextBox
    Friend WithEvents Lbl_Tipo_Meio_Isolante As Label
    Friend WithEvents Lbl_Tipo_Tensao As Label
    Friend WithEvents Txt_Id_Tipo_Tensao As TextBox
    Friend WithEvents Txt_Vl_Tipo_Tensao As TextBox
    Friend WithEvents Txt_Ds_Tipo_Tensao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao As Button
End Class
