Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Cadastro_Tipo_Capacidade_Interrupcao As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Capacidade_Interrupcao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Capacidade_Interrupcao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Capacidade_Interrupcao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Capacidade_Interrupcao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Capacidade_Interrupcao As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados_Tpg_Instalacao As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Reg_Ult_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Local_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Local_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Local_Eq_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_In_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Un_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_In_Un_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Un_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Un_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Un_Regulador As System.Windows.Forms.Button
End Class
