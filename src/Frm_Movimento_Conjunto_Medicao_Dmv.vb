' Declares part of a designer-marked Windows Forms form class, adding private fields: two Long
' values, a String, a Date, a Double, a Boolean and another String.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Conjunto_Medicao_Dmv
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Dim ilng_id_conjunct_meterage_old As Long
    Dim ilng_id_conjunct_meterage_new As Long
    Dim istr_type_mov_eq As String
    Dim idte_moviment As Date
    Dim idbl_Ctrl_Ids As Double
    Dim ibln_control_search As Boolean
    Dim istr_Method_Exclude_Form_List As String
End Class
