Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Cadastro_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Nr_Serie As System.Windows.Forms.Label
    Friend WithEvents Lbl_Modelo As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Serie As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Modelo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Fabricante As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Proprietario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Constante_Datas As System.Windows.Forms.TabPage
    Friend WithEvents Dtp_Dt_Afericao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Afericao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Movimentacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Inspencao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Fabricacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Compra As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Movimentacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Fabricacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Inspencao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Compra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker

End Class
