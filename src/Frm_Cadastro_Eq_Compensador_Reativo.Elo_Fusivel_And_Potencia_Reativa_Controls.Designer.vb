Partial Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Potencia_Reativa As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Potencia_Reativa As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Potencia_Reativa As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Potencia_Reativa As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Potencia_Reativa As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Potencia_Reativa As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Potencia_Reativa As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Potencia_Reativa As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Potencia_Reativa As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Potencia_Reativa As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Tensao As System.Windows.Forms.Button
End Class
