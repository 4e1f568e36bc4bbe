' Designer part of a Windows Forms form, declaring its component container, an event-bound text
' box and two dates.
Imports Falcon_Dic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Txt_Status_Os_Comercial As TextBox

    ''' <summary>
    ''' Both start at Date.MinValue until assigned.
    ''' </summary>
    Private idte_moviment As Date, idte_os_conclusion As Date

End Class
