Partial Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Subestacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Subestacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Subestacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Chk_Ativo As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Descricao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Descricao As System.Windows.Forms.Label
    Friend WithEvents Txt_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Chk_Banco_Compensador As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
End Class
