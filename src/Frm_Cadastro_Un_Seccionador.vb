''' <summary>
''' Classe de controle do formulário Frm_Cadastro_Un_Seccionador
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Txt_Id_Ponto_Notavel_1 As TextBox
    Friend WithEvents Btn_No_Fonte As Button
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As ToolStripButton
    Friend WithEvents Txt_Texto As TextBox
    Friend WithEvents Txt_Arquivo_Simbologia As TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Flx_Uns_All As ToolStripButton

    'Variaveis de controle entre os tipos de formulários

    ''' <summary>
    ''' The array is Nothing until assigned, so reading Length or running For Each over it before
    ''' then throws. Once created its size is fixed, and adding a control means building a new
    ''' array.
    ''' </summary>
    Dim ictrl_Fields_Control_Search As Control()     'Variabe de controle de fluxo
End Class
