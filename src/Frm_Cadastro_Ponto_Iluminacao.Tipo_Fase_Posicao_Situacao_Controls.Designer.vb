Partial Class Frm_Cadastro_Ponto_Iluminacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ult_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fase_Conexao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Fase_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Posicao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Posicao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Posicao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Posicao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Posicao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Posicao_Ponto_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Ponto_Iluminacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Posicao_Ponto_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Posicao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Posicao_Ponto_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Situacao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Situacao_Ponto_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Ponto_Iluminacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Ponto_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Ponto_Iluminacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Situacao_Ponto_Iluminacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Grupo_Tarifario As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Grupo_Tarifario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Grupo_Tarifario As System.Windows.Forms.Label
End Class
