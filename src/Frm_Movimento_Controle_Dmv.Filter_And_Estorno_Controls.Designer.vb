Partial Class Frm_Movimento_Controle_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Cadastro_Pat As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Pat As System.Windows.Forms.Button
    Friend WithEvents Gbx_Os_Comercial As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Sequencia_Os As System.Windows.Forms.Label
    Friend WithEvents Txt_Class_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sequencia_Os As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Sub_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Pat As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_Filter As System.Windows.Forms.Panel
    Friend WithEvents Gbx_Periodo As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_Observation As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Observacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Observacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Estorno_Dmv As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Estorno_Dmv As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Estorno_Dmv As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Estorno_Dmv As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Estorno_Dmv As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Estorno_Dmv As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Estorno_Dmv As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Estorno_Dmv As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Estorno_Dmv As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir_Laudo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir_Lisstagem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Validar_Laudos As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tcl_Dados_Tpg_Conjunto_Medicao As System.Windows.Forms.TabPage
    Friend WithEvents Dwg_Conjunto_Medicao_Dmv As System.Windows.Forms.DataGridView
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Material_Almox As System.Windows.Forms.GroupBox
    Friend WithEvents Gbx_Un_Consumidor As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Id_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Btn_Localiza_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Conta As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Livro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Zona As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Zona As System.Windows.Forms.Label
End Class
