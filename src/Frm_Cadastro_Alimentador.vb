' Declares the controls of a designer-generated partial Windows Forms form as WithEvents fields,
' so handlers in the class can attach to them through Handles clauses. The controls form
' value-entry rows and several lookup groups, each pairing Id, code and description text boxes
' with a locate button, a register button and four record-navigation buttons.
Imports Falcon_Sys
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Dic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Alimentador
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these controls directly, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents Txt_Vl_R_F1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R_F2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R_F2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_R_F3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_R_F3 As System.Windows.Forms.TextBox
    Friend WithEvents Gbx_Outros As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Vl_Tensao_Operacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Tensao_Operacao As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One ToolTip component can supply help text for many controls, each set through SetToolTip.
    ''' </summary>
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The order of these field declarations has no effect on tab or layout order, which the
    ''' controls' own properties decide.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Grupo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Grupo_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Grupo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Grupo_Tensao As System.Windows.Forms.Button
    ''' <summary>
    ''' The Id, code and description boxes of a lookup are separate controls, so each must be filled
    ''' or cleared on its own.
    ''' </summary>
    Friend WithEvents Txt_Id_Tipo_Grupo_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Seccionador As System.Windows.Forms.Label
    Friend WithEvents Txt_In_Un_Seccionador As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Un_Seccionador As System.Windows.Forms.Button
    ''' <summary>
    ''' Position has a label and a text box but, unlike the lookup groups, no buttons.
    ''' </summary>
    Friend WithEvents Lbl_Posicao As System.Windows.Forms.Label
    Friend WithEvents Txt_Posicao As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This group has code, description and Id text boxes and a label, but no buttons of its own.
    ''' </summary>
    Friend WithEvents Txt_Sg_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel As System.Windows.Forms.TextBox

#Region "Declaração das Variáveis Comuns"
    '---------------- declara as variáveis comuns a todos os forms -- inicio

    Dim ICtrl_Fields_Control_Search() As Control
    '---------------- declara as variáveis comuns a todos os forms -- fim
#End Region

End Class
