' Declares one part of a partial Windows Forms class: the form's controls, plus private fields
' that the rest of the class uses when searching for records. Every control is a Friend WithEvents
' field, so a Handles clause anywhere in the class can bind to its events.
Imports Falcon_Dic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Txt_Id_Tipo_Eq_Transformador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
    ''' <summary>
    ''' The region's id, acronym and description textboxes, its lookup button, four navigation
    ''' buttons and a registration button form one group. The switching-type controls below repeat
    ''' the same pattern.
    ''' </summary>
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Comutacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Comutacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Comutacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Comutacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Comutacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Comutacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Comutacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Comutacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Comutacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Comutacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Refresh_Mcpse As System.Windows.Forms.Button
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Copiar As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A DateTimePicker always holds a date in its Value, so Value alone cannot show that no
    ''' removal date was set.
    ''' </summary>
    Friend WithEvents Dtp_Dt_Retirado As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Retirado As System.Windows.Forms.Label
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As System.Windows.Forms.ToolStripButton

    Dim idbl_ctrl_ids As Double                     'Variável criada para uso na busca de registros, armazenar o id para a pesquisa em um controle
    Dim ictrl_Fields_Control_Search() As System.Windows.Forms.Control       'Array de controle de acordo com os campos em tela
    Dim ictrl_Warehouse_Fields_Control_Search() As System.Windows.Forms.Control       'Array de controle de acordo com os campos do Armazém de Materiais
    ''' <summary>
    ''' There is no initializer, so this field stays Nothing until the class assigns it.
    ''' </summary>
    Dim icls_Parameters_Forms As Clas_Forms.Call_Forms
End Class
