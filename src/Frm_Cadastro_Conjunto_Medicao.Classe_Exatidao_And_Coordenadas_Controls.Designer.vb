Partial Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Sg_Tipo_Instalacao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Instalacao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Instalacao As Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Instalacao As Button
    Friend WithEvents Lbl_Tipo_Classe_Exatidao As Label
    Friend WithEvents Txt_Id_Tipo_Classe_Exatidao As TextBox
    Friend WithEvents Txt_Ds_Tipo_Classe_Exatidao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Exatidao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Exatidao As Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Exatidao As Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Exatidao As Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Exatidao As Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Exatidao As Button
    Friend WithEvents Lbl_Nr_Serie As Label
    Friend WithEvents Lbl_Modelo As Label
    Friend WithEvents Txt_Nr_Serie As TextBox
    Friend WithEvents Txt_Modelo As TextBox
    Friend WithEvents Txt_Sg_Fabricante As TextBox
    Friend WithEvents Txt_Ds_Fabricante As TextBox
    Friend WithEvents Txt_Id_Fabricante As TextBox
    Friend WithEvents Lbl_Fabricante As Label
    Friend WithEvents Btn_Reg_Ult_Fabricante As Button
    Friend WithEvents Btn_Reg_Pri_Fabricante As Button
    Friend WithEvents Btn_Reg_Prox_Fabricante As Button
    Friend WithEvents Btn_Reg_Ant_Fabricante As Button
    Friend WithEvents Btn_Cadastro_Fabricante As Button
    Friend WithEvents Btn_Localiza_Fabricante As Button
    Friend WithEvents Tcl_Dados_Tpg_Coordenadas As TabPage
    Friend WithEvents Txt_Texto As TextBox
    Friend WithEvents Txt_Arquivo_Simbologia As TextBox
    Friend WithEvents Txt_F_Nox As TextBox
    Friend WithEvents Lbl_F_Nox As Label
    Friend WithEvents Lbl_F_Noy As Label
    Friend WithEvents Txt_F_Noy As TextBox
    Friend WithEvents Lbl_Posicao As Label
    Friend WithEvents Txt_Posicao As TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel As TextBox
    Friend WithEvents Lbl_Ponto_Notavel As Label
    Friend WithEvents Txt_Ds_Ponto_Notavel As TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel As TextBox
End Class
