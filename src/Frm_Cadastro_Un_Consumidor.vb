' Designer-managed part of a Windows Forms form, declaring its component container, three buttons,
' a text box and an array of controls.
Imports Falcon_Dic.Clas_Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents Btn_Cadastro_Ramal_Ligacao As Button
    Friend WithEvents Txt_Zlc As TextBox
    Friend WithEvents Btn_Remove_Eq_Medidor As Button
    Friend WithEvents Btn_Remove_Ramal_Ligacao As Button

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned to it.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control

End Class
