Partial Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ant_Relacao_Corrente_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Corrente_Secundario As System.Windows.Forms.Button
    Friend WithEvents Lbl_Relacao_Corrente_Secundario As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Relacao_Corrente_Secundario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Corrente_Secundario As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Relacao_Corrente_Secundario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Relacao_Potencia_Primario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Relacao_Potencia_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Relacao_Potencia_Primario As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Relacao_Potencia_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Potencia_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Potencia_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Potencia_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Potencia_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Relacao_Potencia_Primario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Temporizador_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Temporizador_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Temporizador_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Temporizador_Regulador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Temporizador_Regulador As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Temporizador_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Temporizador_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Temporizador_Regulador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Temporizador_Regulador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Temporizador_Regulador As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Eq_Regulador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Txt_Ds_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distribuidora As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Distribuidora As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Desativacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Desativacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Relacao_Potencia_Secundario As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Relacao_Potencia_Secundario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Relacao_Potencia_Secundario As System.Windows.Forms.TextBox
End Class
