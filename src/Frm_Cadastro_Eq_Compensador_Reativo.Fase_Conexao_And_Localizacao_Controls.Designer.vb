Partial Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Numero_Serie As System.Windows.Forms.Label
    Friend WithEvents Lbl_Modelo As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Serie As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Modelo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Fabricante As System.Windows.Forms.Label
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
End Class
