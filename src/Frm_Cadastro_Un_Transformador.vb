' Declares a Windows Forms form's fields: a component container, an event-enabled data grid and an
' array of controls.
Imports Falcon_Dic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle this grid's events through Handles clauses.
    ''' </summary>
    Friend WithEvents Dwg_Carregamento As System.Windows.Forms.DataGridView

    Private ictrl_Fields_Control_Search() As System.Windows.Forms.Control

End Class
