Partial Class Frm_Movimento_Eq_Compensador_Reativo_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Sequencia_Os As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Tipo_Capacidade_Elo_Fusivel_New As System.Windows.Forms.TextBox
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Lbl_Tipo_Capacidade_Elo_Fusivel_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Capacidade_Elo_Fusivel_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Capacidade_Elo_Fusivel_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Compensador_Reativo_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Compensador_Reativo_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Compensador_Reativo_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Compensador_Reativo_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Material_Almox_New As System.Windows.Forms.Label
    Friend WithEvents Gbx_Eq_Compensador_Reativo_New As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Ds_Material_Almox_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Material_Almox_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Potencia_Reativa_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Potencia_Reativa_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Potencia_Reativa_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Potencia_Reativa_New As System.Windows.Forms.TextBox
    Friend WithEvents Dwg_Saida_Det_Almox As System.Windows.Forms.DataGridView

    Friend WithEvents Gbx_Saida_Almox As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Id_Ordem_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ordem_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Sub_Ordem_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ordem_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Sub_Ordem_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Tipo_Ordem_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ordem_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Data_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Data_Requisicao_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Requisicao_Almox As System.Windows.Forms.Label

    Friend WithEvents Tcl_Dados_Tpg_Principal As System.Windows.Forms.TabPage
    Friend WithEvents Gbx_Un_Compensador_Reativo As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Ds_Un_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Un_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_In_Un_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_In_Un_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Un_Compensador_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Un_Compensador_Reativo As System.Windows.Forms.Label
    Friend WithEvents Gbx_Pat As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Dt_Termino As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Dt_Inicio As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Pat As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Pat As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Pat As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Pat As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Pat As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Termino As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Inicio As System.Windows.Forms.Label

    Friend WithEvents Gbx_Eq_Compensador_Reativo_Retirar As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Nr_Serie_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Nr_Serie_Old As System.Windows.Forms.Label

    Friend WithEvents Btn_Localiza_Outro_Laudo As System.Windows.Forms.Button
    Friend WithEvents Lbl_Laudo As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Laudo_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Laudo_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Pat_Det_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Pat_Det_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old As System.Windows.Forms.TextBox
End Class
