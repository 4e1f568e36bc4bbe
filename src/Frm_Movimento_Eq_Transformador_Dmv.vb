' Part of a Windows Forms form class: declares the text boxes, labels and buttons the form works
' with, grouped as Id, Sg and Ds text boxes plus a label for each old or new value, and private
' fields that hold per-instance state for the form's other code.
Imports Falcon_Sys.Functions
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Internal
Imports Falcon_Sup

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code in the same assembly reach these controls and lets Handles
    ''' clauses bind to their events; assigning another control to a field moves those handlers to
    ''' it.
    ''' </summary>
    Friend WithEvents Txt_Ds_Posicao_Eq_Transformador_Old As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each Id, Sg and Ds text box trio, with its label, shows one value.
    ''' </summary>
    Friend WithEvents Txt_Id_Posicao_Eq_Transformador_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Posicao_Eq_Transformador_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Eq_Transformador_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Posicao_Eq_Transformador_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Situacao_Eq_Transformador_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Eq_Transformador_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Transformador_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Transformador_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Proprietario_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Proprietario_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Proprietario_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Proprietario_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario_New As System.Windows.Forms.Label
    Friend WithEvents Btn_Localiza_Outra_Saida As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Eq_Transformador_Old As System.Windows.Forms.Button
    Friend WithEvents Txt_Status_Sub_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Status_Os_Comercial As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These fields start at their type defaults: the first Date value, zero, False and Nothing.
    ''' </summary>
    Private idte_moviment As Date
    Private idbl_Ctrl_Ids As Double
    Private ibln_control_search As Boolean
    Private istr_aux_search As String
    Private istr_type_mov_eq As String
    ''' <summary>
    ''' Stays Nothing until assigned, so code that reads it needs it set first.
    ''' </summary>
    Private icls_Parameters_Forms As Clas_Forms.Call_Forms

End Class
