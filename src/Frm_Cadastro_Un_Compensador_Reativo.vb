' The designer-generated part of a Windows Forms form, declaring its components container, its
' paired text boxes and labels, a date picker and toolbar items. It also declares two private
' fields that this part only declares: a control array and a Falcon_Dic.Clas_Forms.Call_Forms
' instance.
Imports Falcon_Dic.Clas_Tabelas
Imports Falcon_Sup.Clas_Mensagem
Imports Falcon_Sup.Clas_String


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Most text boxes are paired with the label declared after them; WithEvents lets handlers bind
    ''' to their events through Handles clauses.
    ''' </summary>
    Friend WithEvents Txt_T_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_T_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_F_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_F_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_F_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_F_Nox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Nr_Placa As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Placa As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Desativacao As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents like the other controls, so its value-change events can be handled the
    ''' same way.
    ''' </summary>
    Friend WithEvents Dtp_Dt_Desativacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txt_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Arquivo_Simbologia As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator6 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Typed as an array of Control, so it can mix text boxes, labels and pickers.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Windows.Forms.Control()   'The requests must not suffer changes until the search is concluded

    ''' <summary>
    ''' Private, so only this class's partial parts can reach it.
    ''' </summary>
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms

End Class
