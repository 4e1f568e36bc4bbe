Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Alimentador As System.Windows.Forms.Label
    Friend WithEvents Btn_Localiza_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Fabricante As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Conjunto_Eletrico As System.Windows.Forms.Label

#Region "Sub Tabela Proprietario e Dados do Proprietario"

    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label

#End Region

#Region "Campos da Tabela Subestação"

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

#End Region

#Region "Campos da Tabela Distribuidora"

    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Distribuidora As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Distribuidora As System.Windows.Forms.Button

#End Region

End Class
