' Declares members of a Windows Forms form class: a component container, an event-bound checkbox
' and two control arrays.
Imports ADODB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Controle_Dmv
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Chk_All As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Declared without a size, so both arrays are Nothing until assigned.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control
    Private ICtrl_Warehouse_Fields_Control_Search() As Control
End Class
