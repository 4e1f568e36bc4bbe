Partial Class Frm_Cadastro_Un_Regulador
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
    Friend WithEvents Btn_Reg_Ult_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Grupo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Grupo_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Grupo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Grupo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Outros As System.Windows.Forms.TabPage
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
    Friend WithEvents Txt_Vl_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Tensao As System.Windows.Forms.Button
End Class
