Partial Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_S_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_F_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_S_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Btn_No_Fonte As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Carga As System.Windows.Forms.Button
    Friend WithEvents Lbl_Posicao_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Posicao_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Posicao_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_In_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Lbl_Nr_Barra As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Barra As System.Windows.Forms.TextBox
    Friend WithEvents Chk_Energizada As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Espacador As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Nivel_Poste As System.Windows.Forms.Label
    Friend WithEvents Txt_Nivel_Poste As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Nivel As System.Windows.Forms.Label
    Friend WithEvents Txt_Nivel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Retirado As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Retirado As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Reg_Ult_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Instalacao As System.Windows.Forms.Button
End Class
