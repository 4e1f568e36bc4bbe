Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Eq_Seccionador As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Consumidor As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Dependentes As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lbl_Nr_Placa As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Placa As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Desativacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Desativacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tcl_Dados_Tpg_Coordenadas As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Angulo_Texto As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Fixar_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Lbl_Posicao_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_T_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Posicao_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_C_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_C_Nox As System.Windows.Forms.Label
    Friend WithEvents Lbl_T_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_C_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_C_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_D_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_Posicao_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    Friend WithEvents Btn_No_Carga As System.Windows.Forms.Button
    Friend WithEvents Txt_Posicao_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_1 As System.Windows.Forms.Label
End Class
