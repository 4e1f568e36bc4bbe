Partial Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ult_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Controle As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Controle As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Controle As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Controle As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_In_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Transformador As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Un_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Classe_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Meio_Isolante As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Meio_Isolante As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Meio_Isolante As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Meio_Isolante As System.Windows.Forms.Button
End Class
