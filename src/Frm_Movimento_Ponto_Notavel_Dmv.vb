' Declares the child controls of a designer-generated partial form class as fields: grids, table
' layout panels, buttons, panels, labels and text boxes that the form's other members work with.
Imports ADODB
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Tables
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Sys.ModuloExportExcel
Imports Falcon_Sys.Windows_API32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as IContainer so that components added to it can be disposed together; nothing here
    ''' assigns it, so it is Nothing until it is set.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control field lets any method with a Handles clause for that field
    ''' receive its events, and those handlers re-bind whenever the field is assigned a new control.
    ''' </summary>
    Friend WithEvents Tlp_Ponto_Notavel_Laudo_Dmv As TableLayoutPanel
    Friend WithEvents Dwg_Ponto_Notavel_Laudo_Dmv As DataGridView
    Friend WithEvents Tlp_Ponto_Notavel_Laudo_Dmv_Action As TableLayoutPanel
    Friend WithEvents Btn_Adiciona_Ponto_Notavel_Laudo_Dmv As Button
    Friend WithEvents Btn_Remove_Ponto_Notavel_Laudo_Dmv As Button
    Friend WithEvents Pnl_Laudo_Almox_Total As Panel
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Pnl_Saida_Almox As Panel
    Friend WithEvents Tlp_Ponto_Notavel_Saida_Dmv As TableLayoutPanel
    Friend WithEvents Tlp_Ponto_Notavel_Saida_Dmv_Action As TableLayoutPanel
    Friend WithEvents Btn_Adiciona_Ponto_Notavel_Saida_Dmv As Button
    Friend WithEvents Btn_Remove_Ponto_Notavel_Saida_Dmv As Button
    Friend WithEvents Dwg_Ponto_Notavel_Saida_Dmv As DataGridView
    Friend WithEvents Pnl_Saida_Almox_Total As Panel
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Tlp_Validacao As TableLayoutPanel
    Friend WithEvents Tlp_Validacao_Requisicao As TableLayoutPanel
    Friend WithEvents Dwg_Valida_Total_Instalar As DataGridView
    Friend WithEvents Txt_Analise_Requisicao As TextBox
    Friend WithEvents Tlp_Validacao_Laudo As TableLayoutPanel
    Friend WithEvents Txt_Analise_Laudo As TextBox
    Friend WithEvents Dwg_Valida_Total_Retirar As DataGridView
    Friend WithEvents Tlp_Ponto_Notavel_Instalar As TableLayoutPanel
    Friend WithEvents Tlp_Ponto_Notavel_Instalar_Action As TableLayoutPanel
    Friend WithEvents Btn_Adiciona_Ponto_Notavel_Instalar As Button
    Friend WithEvents Btn_Remove_Ponto_Notavel_Instalar As Button
    Friend WithEvents Dwg_Ponto_Notavel_Instalar As DataGridView
    Friend WithEvents Pnl_Margin As Panel

    ''' <summary>
    ''' Private, unlike the Friend control fields, so only this class can reach it; nothing here
    ''' creates it, so it is Nothing until assigned.
    ''' </summary>
    Private icls_Parameters_Forms As Call_Forms

End Class
