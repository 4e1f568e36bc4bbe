Partial Class Frm_Cadastro_Prj
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Reg_Ult_Tipo_Projeto As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Projeto As System.Windows.Forms.Button
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Prj_Ponto_Notavel As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_Prj_Un_Seccionador As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_Prj_Segmento_Media_Tensao As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_Prj_Un_Transformador As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Dados_Tpg_Prj_Segmento_Baixa_Tensao As System.Windows.Forms.TabPage
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Adicionar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Desativar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Adicionar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Desativar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Adicionar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Desativar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Adicionar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Desativar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Adicionar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Desativar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Txt_Dt_Termino As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Dt_Inicio As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Pat As System.Windows.Forms.Label
    Friend WithEvents Btn_Cadastro_Pat As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Pat As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Pat As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Pat As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Pat_Dt_Termino As System.Windows.Forms.Label
    Friend WithEvents Lbl_Pat_Dt_Inicio As System.Windows.Forms.Label
    Friend WithEvents Tlp_Manager As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tlp_Itens As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Dwg_Prj_Ponto_Notavel As System.Windows.Forms.DataGridView
    Friend WithEvents Dwg_Prj_Eq_Seccionador As System.Windows.Forms.DataGridView
    Friend WithEvents Dwg_Prj_Segmento_Media_Tensao As System.Windows.Forms.DataGridView
    Friend WithEvents Dwg_Prj_Eq_Transformador As System.Windows.Forms.DataGridView
    Friend WithEvents Dwg_Prj_Segmento_Baixa_Tensao As System.Windows.Forms.DataGridView
End Class
