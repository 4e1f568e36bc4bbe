Partial Class Frm_Movimento_Un_Consumidor_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Gbx_Un_Consumidor As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Ds_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Gbx_Os_Comercial As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Class_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sequencia_Os As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Sub_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Ramal_Ligacao As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sg_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Movimento As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Movimento As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txt_Ds_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Ramal_Ligacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Ramal_Ligacao As System.Windows.Forms.Label
    Friend WithEvents Gbx_Eq_Medidor As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sg_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sg_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Chk_Desativa_Eq_Medidor As System.Windows.Forms.CheckBox
    Friend WithEvents Gbx_Tipo_Unc_Movimento As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Observacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Observacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Unc_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Unc_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Unc_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Unc_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Unc_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Unc_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Unc_Movimento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Unc_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Unc_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Unc_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Chk_Desativa_Ramal_Ligacao As System.Windows.Forms.CheckBox

    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    Friend WithEvents Lbl_Sequencia_Os As System.Windows.Forms.Label

End Class
