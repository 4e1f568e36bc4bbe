Partial Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Prox_Situacao_Un_Compensador_Reativo As Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Un_Compensador_Reativo As Button
    Friend WithEvents Btn_Cadastro_Situacao_Un_Compensador_Reativo As Button
    Friend WithEvents Txt_Id_Situacao_Un_Compensador_Reativo As TextBox
    Friend WithEvents Btn_Localiza_Situacao_Un_Compensador_Reativo As Button
    Friend WithEvents Txt_Ds_Situacao_Un_Compensador_Reativo As TextBox
    Friend WithEvents Lbl_Situacao_Un_Compensador_Reativo As Label
    Friend WithEvents Txt_Sg_Situacao_Un_Compensador_Reativo As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Unidade_Seccionador As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Unidade_Seccionador As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unidade_Seccionador As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade_Seccionador As Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade_Seccionador As Button
    Friend WithEvents Txt_Sg_Tipo_Unidade_Seccionador As TextBox
    Friend WithEvents Lbl_Tipo_Unidade_Seccionador As Label
    Friend WithEvents Txt_Ds_Tipo_Unidade_Seccionador As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade_Seccionador As Button
    Friend WithEvents Txt_Id_Tipo_Unidade_Seccionador As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Unidade As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Unidade As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unidade As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unidade As Button
    Friend WithEvents Btn_Cadastro_Tipo_Unidade As Button
    Friend WithEvents Txt_Sg_Tipo_Unidade As TextBox
    Friend WithEvents Lbl_Tipo_Unidade As Label
    Friend WithEvents Txt_Ds_Tipo_Unidade As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unidade As Button
    Friend WithEvents Txt_Id_Tipo_Unidade As TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Grupo_Tensao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Grupo_Tensao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Grupo_Tensao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Grupo_Tensao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Grupo_Tensao As Button
    Friend WithEvents Txt_Sg_Tipo_Grupo_Tensao As TextBox
    Friend WithEvents Lbl_Tipo_Grupo_Tensao As Label
    Friend WithEvents Txt_Ds_Tipo_Grupo_Tensao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Grupo_Tensao As Button
    Friend WithEvents Txt_Id_Tipo_Grupo_Tensao As TextBox
End Class
