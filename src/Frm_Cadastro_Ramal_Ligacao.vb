' Holds the designer-declared half of a Windows Forms form: the labels, text boxes and buttons it
' shows, declared WithEvents so that Handles clauses in the rest of the partial class can attach
' to their events, plus three private fields. The controls fall into groups: Kg and Comprimento
' totals, Fase and Neutro material boxes, a Situacao_Ramal_Ligacao lookup block with its own
' buttons, Tipo_Condutor and Tipo_Classe_Tensao boxes, and a distance field.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls directly, not just this
    ''' form.
    ''' </summary>
    Friend WithEvents Lbl_Vl_Total_Kg_Fase As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Total_Kg_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Total_Comprimento As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Total_Comprimento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Total_Kg_Neutro As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Total_Kg_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Material_Almox_Fase As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox_Fase As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each material is shown as an Id box beside a Ds box, so code that fills one usually has to
    ''' fill the other.
    ''' </summary>
    Friend WithEvents Txt_Id_Material_Almox_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Material_Almox_Neutro As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Material_Almox_Neutro As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The situation entry uses three boxes (Id, Sg, Ds), with the six buttons below grouped around
    ''' the same field.
    ''' </summary>
    Friend WithEvents Txt_Id_Situacao_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Ramal_Ligacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Ramal_Ligacao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Situacao_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Situacao_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Situacao_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Situacao_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Situacao_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Tipo_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Condutor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Distancia As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Distancia As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a ToolStripButton, so its Click comes from the tool strip rather than from a Form
    ''' control.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As System.Windows.Forms.ToolStripButton

#Region "Variavéis"
    'Control New

    Private istr_Coordenada_xy() As String
    ''' <summary>
    ''' Declared without bounds, this array is Nothing until it is assigned, so reading it earlier
    ''' throws.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control
    ''' <summary>
    ''' Call_Forms is reached through the Falcon_Dic.Clas_Forms import, and the field stays Nothing
    ''' until set.
    ''' </summary>
    Private icls_Parameters_Forms As Call_Forms
#End Region

End Class
