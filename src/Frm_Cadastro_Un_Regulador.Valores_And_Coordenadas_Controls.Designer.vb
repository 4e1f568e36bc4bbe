Partial Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Localiza_Relacao_Potencia_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Relacao_Potencia_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Relacao_Potencia_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Relacao_Potencia_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Relacao_Potencia_Secundario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Relacao_Potencia_Secundario As System.Windows.Forms.Button

    Friend WithEvents Tcl_Dados_Tpg_Coordenadas As System.Windows.Forms.TabPage
    Friend WithEvents Chk_Utiliza_Limitador_Tensao As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Nr_Placa As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Placa As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Fx_Bloqueio As System.Windows.Forms.Label
    Friend WithEvents Txt_Fx_Bloqueio As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Temporizacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Temporizacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Insensibilidade As System.Windows.Forms.Label
    Friend WithEvents Txt_Insensibilidade As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Fx_Regulacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Fx_Regulacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Xhl As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Xhl As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Minima_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Minima_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Maxima_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Maxima_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Qt_Degraus As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qt_Degraus As System.Windows.Forms.Label
    Friend WithEvents Txt_Cq_Resistivo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cq_Resistivo As System.Windows.Forms.Label
    Friend WithEvents Txt_Cq_Reativo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cq_Reativo As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cq_Resistivo_Polo As System.Windows.Forms.Label
    Friend WithEvents Txt_Cq_Resistivo_Polo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cq_Reativo_Polo As System.Windows.Forms.Label
    Friend WithEvents Txt_Cq_Reativo_Polo As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Valores As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Posicao_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Posicao_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_C_Nox As System.Windows.Forms.TextBox
End Class
