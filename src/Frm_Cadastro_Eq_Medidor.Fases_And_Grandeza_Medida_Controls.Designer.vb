Partial Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Localiza_Tipo_Corrente_Maxima As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Modulo_Corte_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Modulo_Corte_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Modulo_Corte_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Modulo_Corte_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Modulo_Corte_Eq_Medidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Modulo_Corte_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Modulo_Corte_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Modulo_Corte_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Modulo_Corte_Eq_Medidor As System.Windows.Forms.Button

End Class
