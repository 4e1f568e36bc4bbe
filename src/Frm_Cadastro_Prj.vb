' Declares part of a Windows form class marked as designer-generated, holding a designer
' components container, five "Substituir" menu items, an "Atualizar" toolbar button and an array
' of controls. Its other members live in other parts of the same partial class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Prj
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these items with Handles clauses; each of the five
    ''' sits under a different item-type drop-down.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Ponto_Notavel_Dmv_Tsmi_Substituir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Seccionador_Dmv_Tsmi_Substituir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Media_Tensao_Dmv_Tsmi_Substituir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Eq_Transformador_Dmv_Tsmi_Substituir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Itens_Tsddb_Segmento_Baixa_Tensao_Dmv_Tsmi_Substituir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As System.Windows.Forms.ToolStripButton

#Region "Variáveis Globais do Cadastro"

    ''' <summary>
    ''' Declared without a size, so this array is Nothing until code assigns or ReDims it.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control  '< Objeto de varredura para montagem da cláusula Where do select.

#End Region

End Class
