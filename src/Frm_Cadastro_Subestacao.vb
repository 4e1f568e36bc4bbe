' The DesignerGenerated attribute marks this class as maintained by the Windows Forms designer, so
' hand edits here may be overwritten.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Subestacao
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Btn_Reg_Prox_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Lbl_Posicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Posicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel As System.Windows.Forms.TextBox

#Region " Declarações Objeto "

#Region " Declarações Controle "

#End Region

#End Region

#Region " Declarações Movimentação "

#End Region

#Region " Variáveis "

    ''' <summary>
    ''' This array is Nothing until assigned or ReDim'd, so it must be given a size before any
    ''' element is used.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control

#End Region

End Class
