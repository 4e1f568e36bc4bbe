Partial Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Primaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Secundaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao_Terciaria As System.Windows.Forms.TextBox
    Friend WithEvents Pbx_Esquema As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Potencia_Aparente As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Potencia_Aparente As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Potencia_Aparente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Potencia_Aparente As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Potencia_Aparente As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Indice_Termico As System.Windows.Forms.Label
End Class
