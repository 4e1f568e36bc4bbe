<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Ponto_Notavel_Protecoes
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Variaveis"
    '-------------------------------------------------------------------------------------------------------
    ' Padroes

    '--------------------------------------------------------------------------------------------------------
    'Privadas


    ''' <summary>
    ''' The array is Nothing until it is allocated, so a For Each over it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control                    ' Controle de pesquisa

#End Region
End Class
