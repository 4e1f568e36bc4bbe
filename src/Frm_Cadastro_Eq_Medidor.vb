' Declares part of a designer-generated Windows form, holding a toolstrip label, text box and
' drop-down button with three menu items, plus two arrays of controls; WithEvents lets Handles
' clauses in other parts of the class react to these items.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tsp_Vw_UnC_Rl_Tsl_Qtd_Total As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tsp_Vw_UnC_Rl_Tst_Qtd_Total As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' A WithEvents field is Nothing until assigned, and its handlers follow whichever instance is
    ''' assigned.
    ''' </summary>
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Exportar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Imprimir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsp_Vw_UnC_Rl_Tsddb_Opcao_Tsmi_Carregar As System.Windows.Forms.ToolStripMenuItem

#Region "Global Variables"

#Region "Other Variables"

    'Filter->Master Variables

    Private ICtrl_Fields_Control_Search() As Control
    ''' <summary>
    ''' Declared without a size, so it is Nothing until assigned; indexing it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Private ICtrl_Warehouse_Fields_Control_Search() As Control
#End Region

#End Region

End Class
