' Declares, as one part of a partial Windows Forms class, the form's labels, text boxes, buttons
' and tool-strip items together with two private working fields. Controls are held as Friend
' WithEvents fields, so event handlers anywhere in the class can bind to them with Handles
' clauses, and other code in the same assembly can reach them directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents binds Handles clauses to whatever object the field currently holds, so assigning
    ''' a new control to one of these fields detaches the handlers from the old instance and
    ''' attaches them to the new one, keeping its event wiring.
    ''' </summary>
    Friend WithEvents Lbl_C_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_C_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Ponto_Notavel_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_C_Noy As System.Windows.Forms.Label
    Friend WithEvents Lbl_Posicao_1 As System.Windows.Forms.Label
    Friend WithEvents Btn_No_Carga As System.Windows.Forms.Button
    Friend WithEvents Txt_Posicao_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ponto_Notavel_1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_No_Fonte As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Ponto_Notavel_1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Angulo_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_Angulo_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_Fixar_Desenho As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Texto As System.Windows.Forms.Button
    Friend WithEvents Btn_No_Desenho As System.Windows.Forms.Button
    Friend WithEvents Txt_T_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Fixar As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_D_Angulo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_T_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_T_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_T_Nox As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Noy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Noy As System.Windows.Forms.Label
    Friend WithEvents Txt_D_Nox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_D_Nox As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolStripButton raises Click like a Button, so it can carry a Handles clause through this
    ''' WithEvents field, but it derives from ToolStripItem rather than Control, so it cannot be
    ''' stored in a Control array like the search array below.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Txt_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Arquivo_Simbologia As System.Windows.Forms.TextBox
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator6 As System.Windows.Forms.ToolStripSeparator

    '= Variáveis
    ''' <summary>
    ''' This array is Nothing until it is assigned. A For Each over it or indexing into it before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control
    ''' <summary>
    ''' This is an instance field, so each open copy of this form keeps its own Call_Forms value.
    ''' </summary>
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms
End Class
