' Declares the controls this form holds as WithEvents fields, together with two private fields for
' the class's other parts. Most inputs come in pairs of a code box and a matching "Ds" box, each
' with its own label. A WithEvents field detaches Handles-clause handlers from its old control and
' attaches them to the new one whenever it is reassigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Seven Txt_X and Txt_Ds_X pairs follow the same naming, A1 through A6 and then Cm, so
    ''' renaming one side breaks the match by name.
    ''' </summary>
    Friend WithEvents Txt_A1_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_A1_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A2_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_A2_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A3_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_A3_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A4_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_A4_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A5_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_A5_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A6_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_A6_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Cm_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cm_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_A1_Fase As System.Windows.Forms.Label
    Friend WithEvents Lbl_A2_Fase As System.Windows.Forms.Label
    Friend WithEvents Lbl_A3_Fase As System.Windows.Forms.Label
    Friend WithEvents Lbl_A4_Fase As System.Windows.Forms.Label
    Friend WithEvents Lbl_A5_Fase As System.Windows.Forms.Label
    Friend WithEvents Lbl_A6_Fase As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cm_Fase As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the seven labels above it, Lbl_Neutro has no matching TextBox declared here.
    ''' </summary>
    Friend WithEvents Lbl_Neutro As System.Windows.Forms.Label
    Friend WithEvents Pnl_Mcpse As System.Windows.Forms.Panel
    ''' <summary>
    ''' Txt_Odi has no Ds partner, while Ti, Uar and Sc each have one.
    ''' </summary>
    Friend WithEvents Txt_Odi As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ti As System.Windows.Forms.Label
    Friend WithEvents Txt_Ti As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Ti As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Uar As System.Windows.Forms.Label
    Friend WithEvents Txt_Uar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Sc As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Uar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sc As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sc As System.Windows.Forms.Label
    Friend WithEvents Lbl_Odi As System.Windows.Forms.Label
    ''' <summary>
    ''' These use the short type names, so they depend on System.Windows.Forms being imported at
    ''' project level.
    ''' </summary>
    Friend WithEvents Lbl_Tipo_Classe_Tensao As Label
    Friend WithEvents Lbl_Ds_Segmento_Condutor As Label
    Friend WithEvents Lbl_Texto As Label
    Friend WithEvents Pnl_Margin As Panel
    Friend WithEvents Btn_Deslocamento As Button
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As ToolStripButton

#Region "Variáveis"
    ''' <summary>
    ''' An array declared without bounds stays Nothing until it is assigned, so code that loops over
    ''' it must test for Nothing first.
    ''' </summary>
    Private ictrl_Fields_Control_Search() As Control 'objeto que contem os controles que serão utilizados pela função de pesquisa
    ''' <summary>
    ''' This stays Nothing until the class assigns it.
    ''' </summary>
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms
#End Region

End Class
