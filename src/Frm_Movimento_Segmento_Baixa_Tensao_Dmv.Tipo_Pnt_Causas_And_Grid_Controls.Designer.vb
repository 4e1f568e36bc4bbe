Partial Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl_Ds_Segmento_Baixa_Tensao_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Material_Almox_Fase_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Segmento_Baixa_Tensao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Material_Almox_Neutro_New As System.Windows.Forms.Label
    Friend WithEvents Lbl_Id_Segmento_Baixa_Tensao_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox_Neutro_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Material_Almox_Neutro_New As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Segmento_Baixa_Tensao_New As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Segmento_Baixa_Tensao_New As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Movimento As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Tipo_Pnt_Causas As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_Desativa As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Pnt_Causas As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Pnt_Causas As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Os_Comercial As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Tipo_Motivo_Movimento As System.Windows.Forms.Label
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Principal As System.Windows.Forms.TabPage
    Friend WithEvents Tlp_Segmento_Baixa_Tensao_Instalar As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tlp_Segmento_Baixa_Tensao_Instalar_Action As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Btn_Adiciona_Segmento_Baixa_Tensao_Instalar As System.Windows.Forms.Button
    Friend WithEvents Btn_Remove_Segmento_Baixa_Tensao_Instalar As System.Windows.Forms.Button
    Friend WithEvents Dwg_Segmento_Baixa_Tensao_Instalar As System.Windows.Forms.DataGridView
    Friend WithEvents Tlp_Segmento_Baixa_Tensao_Retirar As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tlp_Segmento_Baixa_Tensao_Retirar_Action As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Btn_Adiciona_Segmento_Baixa_Tensao_Retirar As System.Windows.Forms.Button
    Friend WithEvents Btn_Remove_Segmento_Baixa_Tensao_Retirar As System.Windows.Forms.Button
    Friend WithEvents Dwg_Segmento_Baixa_Tensao_Retirar As System.Windows.Forms.DataGridView
    Friend WithEvents Gbx_Tipo_Pnt_Movimento As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Movimento As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Movimento As System.Windows.Forms.Button

End Class
