' Partial Windows Form class holding designer-declared fields: text boxes, labels and buttons
' grouped by the Tipo_Resistencia_Regulatoria and Tipo_Fases_Polos suffixes, three tool strip
' buttons, a refresh button, and three private arrays of Control. Because the fields are declared
' WithEvents, any part of this partial class can bind their events with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each lookup group pairs Id, Sg and Ds text boxes with a label plus Localiza and Cadastro
    ''' buttons; Friend makes them reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents Btn_Cadastro_Tipo_Resistencia_Regulatoria As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Resistencia_Regulatoria As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Resistencia_Regulatoria As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Resistencia_Regulatoria As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Resistencia_Regulatoria As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Resistencia_Regulatoria As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only the Tipo_Fases_Polos group has the four Reg buttons (Ult, Pri, Prox, Ant).
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Fases_Polos As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Fases_Polos As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolStripButton derives from ToolStripItem, not Control, so these buttons cannot be stored
    ''' in the Control arrays below.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Segmento_Media_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Segmento_Baixa_Tensao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ramal_Ligacao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Btn_Refresh_Mcpse As System.Windows.Forms.Button

#Region "Atributos ***********************************************************************************************************************************************************************************"

    'Dizimal para FormList...


    Private ICtrl_Fields_Control_Search() As Control
    ''' <summary>
    ''' These arrays have no bounds and stay Nothing until assigned, so reading Length or looping
    ''' over them before then throws NullReferenceException.
    ''' </summary>
    Private ICtrl_Warehouse_Phase_Fields_Control_Search() As Control
    Private ICtrl_Warehouse_Neutral_Fields_Control_Search() As Control

#End Region

End Class
