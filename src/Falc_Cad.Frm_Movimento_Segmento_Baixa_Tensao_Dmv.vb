Imports Falcon_Dic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Declaração de Variaveis"

#End Region

End Class
