Imports System.Windows.Forms

Imports Falcon_Dic.Cls_Dicionario
Imports Falcon_Sup.Cls_Suporte
Imports Falcon_Sys.Cls_Sistema
Imports Falcon_Sys.Cls_Msg
Imports Falcon_Sys

Imports Falcon_Rel.Cls_Relatorio


Imports System.Security.Cryptography

Imports ADODB


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each of these fields is declared WithEvents, methods in this partial class can
    ''' attach to the control's events with a Handles clause, and assigning a new control to the
    ''' field moves that wiring to the new control. Among these declarations, this label has no
    ''' matching Row_Find label or StatusStrip.
    ''' </summary>
    Friend WithEvents Sts_Clientes_Pendentes_Tssl_Rows_Count As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The Medidores, Desativacao and other pending groups each declare the same trio: a
    ''' StatusStrip plus a Row_Find label and a Rows_Count label. Handlers refer to these controls
    ''' by field name, so a renamed field must also be renamed in its Handles clauses.
    ''' </summary>
    Friend WithEvents Sts_Clientes_Medidores_Pendentes As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Clientes_Medidores_Pendentes_Tssl_Row_Find As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Clientes_Pendentes_Desativacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Clientes_Pendentes_Desativacao_Tssl_Row_Find As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' No status labels belonging to this StatusStrip are declared among these fields.
    ''' </summary>
    Friend WithEvents Sts_Barra_Progresso As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Any filtering this CheckBox drives belongs to handlers bound through its WithEvents field,
    ''' since no behaviour is set here.
    ''' </summary>
    Friend WithEvents Chk_Filter_News As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The Outros, Ligacao, Troca and Ramal tab pages each pair one DataGridView with one
    ''' StatusStrip that holds a Row_Find label and a Rows_Count label.
    ''' </summary>
    Friend WithEvents Tcl_Dados_Tpg_Outros As System.Windows.Forms.TabPage
    Friend WithEvents Dwg_Clientes_Pendentes_Outros As System.Windows.Forms.DataGridView
    Friend WithEvents Sts_Clientes_Pendentes_Outros As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Clientes_Pendentes_Outros_Tssl_Row_Find As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tcl_Dados_Tpg_Ligacao As System.Windows.Forms.TabPage
    Friend WithEvents Dwg_Clientes_Pendentes_Ligacao As System.Windows.Forms.DataGridView
    Friend WithEvents Sts_Clientes_Pendentes_Ligacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Clientes_Pendentes_Ligacao_Tssl_Row_Find As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tcl_Dados_Tpg_Troca As System.Windows.Forms.TabPage
    Friend WithEvents Dwg_Clientes_Pendentes_Troca As System.Windows.Forms.DataGridView
    Friend WithEvents Sts_Clientes_Pendentes_Troca As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Clientes_Pendentes_Troca_Tssl_Row_Find As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Each drop-down carries a single Executada item. Clientes and Ligacao have no such drop-down
    ''' among these declarations.
    ''' </summary>
    Friend WithEvents Tsddb_Desativacao As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsddb_Desativacao_Tsmi_Desativacao_Executada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsddb_Medidor As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsddb_Medidor_Tsmi_Medidor_Executada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsddb_Troca As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsddb_Troca_Tsmi_Troca_Executada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsddb_Outros As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsddb_Outros_Tsmi_Outros_Executada As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Ramal controls follow the same pattern as the other tabs, but their strip and grid names
    ''' place Ramal before Pendentes rather than after it.
    ''' </summary>
    Friend WithEvents Tcl_Dados_Tpg_Ramal As System.Windows.Forms.TabPage
    Friend WithEvents Sts_Clientes_Ramal_Pendentes As System.Windows.Forms.StatusStrip
    Friend WithEvents Tsddb_Ramal As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsddb_Ramal_Tsmi_Ramal_Executada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sts_Clientes_Ramal_Pendentes_Tssl_Row_Find As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Dwg_Clientes_Ramal_Pendentes As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' This array is declared without bounds, so it stays Nothing until code in this class assigns
    ''' it, and a loop over it must first check for Nothing. Because it is Private, only the code of
    ''' this class, across its partial files, can reach it.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control

End Class
