<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Btn_Refresh_Mcpse As System.Windows.Forms.Button
    Friend WithEvents Dtp_Dt_Retirado As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Retirado As System.Windows.Forms.Label

    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until assigned, and reading Length or running
    ''' For Each on them before then throws NullReferenceException, so test for Nothing first. The
    ''' array holds references to control instances, so replacing a control on the form leaves the
    ''' array pointing at the old one.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control                                    'Variável usada para testar campos do formulário
    ''' <summary>
    ''' The same applies to this array: it is Nothing until assigned, and it keeps references to
    ''' whichever control instances were stored in it.
    ''' </summary>
    Private ICtrl_Warehouse_Fields_Control_Search() As Control                          'Variável usada para testar campos do formulário

End Class
