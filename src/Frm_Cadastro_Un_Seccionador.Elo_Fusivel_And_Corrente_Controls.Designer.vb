Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Id_Tipo_Meio_Isolante As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tipo_Corrente As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Tipo_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Corrente As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Interrupcao_Assimetrica As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Interrupcao_Assimetrica As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Interrupcao_Assimetrica As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Interrupcao_Assimetrica As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Interrupcao_Assimetrica As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Interrupcao_Assimetrica As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Interrupcao_Assimetrica As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Interrupcao_Assimetrica As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Interrupcao_Assimetrica As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Interrupcao_Assimetrica As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button

End Class
