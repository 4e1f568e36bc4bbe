Partial Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_In_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Fase_Conexao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao As System.Windows.Forms.Button
End Class
