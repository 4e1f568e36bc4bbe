Partial Class frm_Montar_Atributos
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Teste1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Teste2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Reg_Ult_ As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_ As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_ As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_ As System.Windows.Forms.Button

    Friend WithEvents Btn_Cadastro_ As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_ As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_ As System.Windows.Forms.TextBox

    Friend WithEvents Btn_Localiza_ As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_ As System.Windows.Forms.TextBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader

    Friend WithEvents dwg_Formularios As System.Windows.Forms.DataGridView

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tclDados_Condutor As System.Windows.Forms.TabControl
    Friend WithEvents tclDados_Condutor_tpgMaterial As System.Windows.Forms.TabPage
    Friend WithEvents btn_Reg_Ult_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Prox_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Ant_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents btn_Cadastro_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents txt_Sg_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Material_Neutro As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_Material_Neutro As System.Windows.Forms.Button
    Friend WithEvents txt_Id_Material_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents btn_Reg_Ult_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Prox_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Ant_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents btn_Cadastro_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents txt_Sg_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Material_Fase_3 As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_Material_Fase_3 As System.Windows.Forms.Button
    Friend WithEvents txt_Id_Material_Fase_3 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Reg_Ult_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Prox_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Ant_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents btn_Cadastro_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents txt_Sg_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Material_Fase_2 As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_Material_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents txt_Id_Material_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Reg_Ult_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Prox_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Ant_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Cadastro_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents txt_Sg_Material_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Material_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_Material_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_Material_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents txt_Id_Material_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents tclDados_Condutor_tpgIsolacao As System.Windows.Forms.TabPage
    Friend WithEvents btn_Reg_Ult_Isolacao_Neutro As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_Isolacao_Neutro As System.Windows.Forms.Button
End Class
