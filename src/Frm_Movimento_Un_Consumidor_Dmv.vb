' Declares the controls and private state of a Windows Forms form as fields of a partial class
' that is marked as designer generated. The controls are Friend WithEvents fields, so code
' anywhere in the same assembly can reach them, and handlers in this class can attach to their
' events with Handles clauses. Most of them come in repeated shapes: two parallel report groups,
' and several lookup rows built from Id, Sg and Ds text boxes. The three private fields at the end
' carry form state that starts at the defaults of their types.
Imports Falcon_Dic.Clas_Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Un_Consumidor_Dmv
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The _RL controls here mirror the _EQ controls one for one, each set being a group box, a
    ''' grid, order fields and two date fields. A change to one set usually has to be copied to the
    ''' other.
    ''' </summary>
    Friend WithEvents Gbx_Laudo_Almox_RL As System.Windows.Forms.GroupBox
    Friend WithEvents Dwg_Laudo_Det_Almox_RL As System.Windows.Forms.DataGridView
    Friend WithEvents Txt_Id_Ordem_Laudo_Almox_RL As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ordem_Laudo_Almox_RL As System.Windows.Forms.Label
    Friend WithEvents Lbl_Sub_Ordem_Laudo_Almox_RL As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ordem_Laudo_Almox_RL As System.Windows.Forms.Label
    Friend WithEvents Txt_Sub_Ordem_Laudo_Almox_RL As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Tipo_Ordem_Laudo_Almox_RL As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ordem_Laudo_Almox_RL As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Data_Apontamento_Laudo_Almox_RL As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Apontamento_Laudo_Almox_RL As System.Windows.Forms.Label
    Friend WithEvents Txt_Data_Laudo_Almox_RL As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Laudo_Almox_RL As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the _EQ counterpart of the _RL set above, with the same member names apart from the
    ''' suffix.
    ''' </summary>
    Friend WithEvents Gbx_Laudo_Almox_EQ As System.Windows.Forms.GroupBox
    Friend WithEvents Dwg_Laudo_Det_Almox_EQ As System.Windows.Forms.DataGridView
    Friend WithEvents Txt_Id_Ordem_Laudo_Almox_EQ As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ordem_Laudo_Almox_EQ As System.Windows.Forms.Label
    Friend WithEvents Lbl_Sub_Ordem_Laudo_Almox_EQ As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ordem_Laudo_Almox_EQ As System.Windows.Forms.Label
    Friend WithEvents Txt_Sub_Ordem_Laudo_Almox_EQ As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Tipo_Ordem_Laudo_Almox_EQ As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ordem_Laudo_Almox_EQ As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Data_Apontamento_Laudo_Almox_EQ As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Apontamento_Laudo_Almox_EQ As System.Windows.Forms.Label
    Friend WithEvents Txt_Data_Laudo_Almox_EQ As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Laudo_Almox_EQ As System.Windows.Forms.Label
    Friend WithEvents Txt_Analise_Requisicao As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each lookup uses one Id, one Sg and one Ds text box with a shared label. The tipo eq
    ''' medidor, grandeza medida, fases polos and padrao medicao rows all follow this pattern, while
    ''' Material_Almox has only Id and Ds boxes.
    ''' </summary>
    Friend WithEvents Txt_Sg_Tipo_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Grandeza_Medida_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Fases_Polos As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Padrao_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Padrao_Medicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Padrao_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Padrao_Medicao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qtd_Uc As System.Windows.Forms.Label
    Friend WithEvents Txt_Qtd_Uc As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Despite its Tcl prefix, this field is a TabPage and not a TabControl.
    ''' </summary>
    Friend WithEvents Tcl_Dados_Tpg_Laudo As System.Windows.Forms.TabPage
    Friend WithEvents Gbx_Laudo As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Parecer_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Analise_Laudo_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Parecer_Eq_Medidor As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These are two TableLayoutPanels, and controls placed inside them are positioned by row and
    ''' column rather than by Location.
    ''' </summary>
    Friend WithEvents Tlp_Validacao As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tlp_Parecer As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Txt_Analise_Laudo_Ramal_Ligacao As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike Txt_Zona, the Conta and Livro boxes have no label field declared here.
    ''' </summary>
    Friend WithEvents Txt_Conta As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Livro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Zona As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Zona As System.Windows.Forms.Label

    ''' <summary>
    ''' This is Nothing until assigned, which for a Date is midnight on 1 January of year 1.
    ''' </summary>
    Private idte_moviment As Date
    ''' <summary>
    ''' This field starts at 0.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double
    ''' <summary>
    ''' Call_Forms comes from the imported Falcon_Dic.Clas_Forms namespace. The field stays Nothing
    ''' until assigned, so any member access before then throws a NullReferenceException.
    ''' </summary>
    Private icls_Parameters_Forms As Call_Forms

End Class
