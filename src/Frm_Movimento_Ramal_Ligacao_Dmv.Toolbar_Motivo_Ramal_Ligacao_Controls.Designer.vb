Partial Class Frm_Movimento_Ramal_Ligacao_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Gbx_Os_Comercial As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Id_Sub_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Tipo_Motivo_Movimento As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_Desativa As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Observacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Observacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Motivo_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Motivo_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Motivo_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Motivo_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Motivo_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Motivo_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Motivo_Movimento As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Motivo_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Motivo_Movimento As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Motivo_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Un_Consumidor As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Ds_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Gbx_Ramal_Ligacao_Instalar As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sg_Ramal_Ligacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Cadastro_Ramal_Ligacao_New As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Ramal_Ligacao_New As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Ramal_Ligacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Ramal_Ligacao_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Ramal_Ligacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Ramal_Ligacao_New As System.Windows.Forms.Label
    Friend WithEvents Gbx_Ramal_Ligacao_Retirar As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sg_Ramal_Ligacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirada As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Retirada As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txt_Ds_Ramal_Ligacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Ramal_Ligacao_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Ramal_Ligacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Ramal_Ligacao_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Class_Comercial As System.Windows.Forms.TextBox

End Class
