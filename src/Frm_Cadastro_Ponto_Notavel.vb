' Declares one part of a designer-marked partial Windows Forms class: its component container, its
' toolbar buttons, text boxes, labels, date picker, buttons and panels bound with WithEvents, and
' a set of private per-form state fields. The Imports let shared members of the listed Falcon
' classes and modules be called without qualification.
Imports Falcon_Sys.Cls_Controle_Pn
Imports Falcon_Sys.Cls_Controle_Outros
Imports Falcon_Sys.Cls_Controle_Fmr
Imports Falcon_Sys.Cls_Controle_Msg

Imports Falcon_Sup.Mdl_Controle_Fmr
Imports Falcon_Sup.Mdl_Controle_Texto

Imports Falcon_Dic.Clas_Images
Imports Falcon_Dic.Clas_Databases
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_System
Imports Falcon_Dic.Clas_Utility
Imports Falcon_Dic.Clas_Rotines_Primitives
Imports Falcon_Dic.Clas_Messenger


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Ponto_Notavel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing, and nothing here creates it, so it must be assigned before any component
    ''' is added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets these Friend fields be used in Handles clauses; assigning a new control to a
    ''' field moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Estruturas As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Protecoes As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ponto_Notavel_Usuo_Mutuo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Txt_Arquivo_Simbologia As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirado As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Retirado As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Ponto_Notavel_Dmv As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Retirar_Ponto_Notavel_Dmv As System.Windows.Forms.Button
    Friend WithEvents Pnl_Margin As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Arquivo_Simbologia As System.Windows.Forms.Label
    Friend WithEvents Lbl_Texto As System.Windows.Forms.Label
    Friend WithEvents Pnl_Mcpse_Atributos As System.Windows.Forms.Panel
    Friend WithEvents Pnl_Mcpse As System.Windows.Forms.Panel
    Friend WithEvents Pnl_Mcpse_Tipo As System.Windows.Forms.Panel
    Friend WithEvents Tlp_Mcpse_Atributos As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tlp_Mcpse As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As System.Windows.Forms.ToolStripButton

#Region "Declarações"

    ''' <summary>
    ''' Class-level Dim fields are private to each form instance and start at their defaults: False
    ''' for the Booleans, Nothing for the strings and 0 for the Double.
    ''' </summary>
    Dim ibln_ctrl_new As Boolean
    Dim istr_criterion_owner As String
    Dim idbl_ctrl_ids As Double
    Dim ibln_control_search As Boolean
    Dim istr_table_name As String
    Dim istr_view_name As String
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until assigned; indexing it earlier throws
    ''' a NullReferenceException.
    ''' </summary>
    Dim ictrl_Fields_Control_Search() As System.Windows.Forms.Control
    ''' <summary>
    ''' Also Nothing until a Call_Forms instance is assigned.
    ''' </summary>
    Dim icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms

#End Region

End Class
