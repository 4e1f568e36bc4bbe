Partial Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Fase_Conexao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Condutor As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Condutor As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Condutor_Tpg_Material As System.Windows.Forms.TabPage
    Friend WithEvents Txt_Sg_Condutor_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Neutro As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Fase_3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Fase_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Condutor_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Condutor_Material_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Condutor_Material_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Condutor_Material_Fase_1 As System.Windows.Forms.TextBox
End Class
