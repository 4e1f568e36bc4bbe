' Declares, in one part of a partial Windows Forms class marked as designer-generated, the
' controls the form holds: T and D text boxes with labels, buttons, date pickers with their
' labels, a mass field, a toolbar button and a tab page, plus two private control arrays. The
' Option lines make every variable need a declaration, stop local types from being inferred and
' reject implicit narrowing conversions.
Option Explicit On
Option Infer Off
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any handler written with a Handles clause on one of these fields is
    ''' detached from the old control and attached to the new one each time the field is assigned.
    ''' </summary>
    Friend WithEvents Txt_T_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_T_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Nox As System.Windows.Forms.Label
    ''' <summary>
    ''' The D Nox and Noy entries pair each text box with its own label, as the T entries above do.
    ''' </summary>
    Friend WithEvents Txt_D_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    Friend WithEvents Btn_Angulo_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Fonte As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Dtp_Dt_Retirado As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Retirado As System.Windows.Forms.Label
    Friend WithEvents Txt_Massa As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Massa As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Movimentacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Inspencao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Fabricacao As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Compra As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Movimentacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Fabricacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Inspencao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Compra As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_Dt_Instalacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Un_Consumidor As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tcl_Dados_Tpg_MCPSE As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Declared without a size, this array stays Nothing until assigned, so code that indexes or
    ''' loops over it needs it built first.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control
    ''' <summary>
    ''' Follows the same Nothing-until-assigned rule as the array above.
    ''' </summary>
    Private ICtrl_Warehouse_Fields_Control_Search() As System.Windows.Forms.Control
End Class
