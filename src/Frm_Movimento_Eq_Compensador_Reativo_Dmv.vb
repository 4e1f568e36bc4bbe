Imports Falcon_Dic.Glo_Dic_Fac_Sis_Ope
Imports Falcon_Sys.Glo_Sys_Fac_Sis_Ope

''' <summary>
''' Classe para manipulação de formulário de visualização da tabela MOVIMENTO_EQ_COMPENSADOR_REATIVO.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Eq_Compensador_Reativo_Dmv
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' A Date field starts at Date.MinValue, 1 Jan 0001 00:00, until a movement date is assigned.
    ''' </summary>
    Private idte_moviment As Date                                                                                       'Atributo que define a data da movimentação atual.

End Class
