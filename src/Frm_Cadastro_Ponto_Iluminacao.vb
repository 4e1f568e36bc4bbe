' Declares the controls and form-level state of a Windows Forms form that is defined across
' partial class files. One set of textboxes and buttons serves a lighting power type, and further
' textboxes and labels hold reactor, relay, lamp and power-factor values. A tab page is declared
' alongside pairs of X/Y fields. Declaring the controls WithEvents lets methods in any part of the
' class attach to their events through Handles clauses.
Imports Falcon_Rel.dtoLocalidade
Imports Falcon_Rel.dtoPontoIluminacao
Imports Falcon_Sup.ConstantsAdo
Imports Falcon_Sup.ConstantsFields
Imports Falcon_Sup.ConstantsMensagem
Imports Falcon_Sup.FuncoesGlobais
Imports Falcon_Sup.ConstantsSql
Imports Falcon_Dic.ConstantsRotinasSistema

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Cadastro_Ponto_Iluminacao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These seven controls follow a lookup pattern: an id textbox, a code textbox and a
    ''' description textbox, with a locate button and two more buttons beside them.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ant_Tipo_Potencia_Iluminacao As Button
    Friend WithEvents Btn_Cadastro_Tipo_Potencia_Iluminacao As Button
    Friend WithEvents Txt_Sg_Tipo_Potencia_Iluminacao As TextBox
    Friend WithEvents Lbl_Tipo_Potencia_Iluminacao As Label
    Friend WithEvents Txt_Ds_Tipo_Potencia_Iluminacao As TextBox
    Friend WithEvents Btn_Localiza_Tipo_Potencia_Iluminacao As Button
    Friend WithEvents Txt_Id_Tipo_Potencia_Iluminacao As TextBox
    Friend WithEvents Lbl_Pw_Reator As Label
    Friend WithEvents Lbl_Pd_Reator As Label
    Friend WithEvents Lbl_Potencia_Reator As Label
    Friend WithEvents Txt_Pw_Reator As TextBox
    Friend WithEvents Txt_Potencia_Reator As TextBox
    Friend WithEvents Txt_Pd_Reator As TextBox
    Friend WithEvents Lbl_Pw_Rele As Label
    Friend WithEvents Txt_Pw_Rele As TextBox
    Friend WithEvents Lbl_Fator_Potencia As Label
    Friend WithEvents Txt_Fator_Potencia As TextBox
    Friend WithEvents Lbl_Potencia_Lampada As Label
    Friend WithEvents Txt_Potencia_Lampada As TextBox
    Friend WithEvents Lbl_Qt_Ligadas As Label
    Friend WithEvents Txt_Qt_Ligadas As TextBox
    Friend WithEvents Lbl_Qt_Lampadas As Label
    Friend WithEvents Txt_Qt_Lampadas As TextBox
    Friend WithEvents Tcl_Dados_Tpg_Coordenadas As TabPage
    Friend WithEvents Txt_F_Noy As TextBox
    Friend WithEvents Lbl_F_Noy As Label
    Friend WithEvents Txt_F_Nox As TextBox
    Friend WithEvents Lbl_F_Nox As Label
    Friend WithEvents Txt_T_Fixar As TextBox
    Friend WithEvents Txt_D_Fixar As TextBox
    Friend WithEvents Txt_T_Angulo As TextBox
    Friend WithEvents Txt_D_Angulo As TextBox
    Friend WithEvents Txt_T_Noy As TextBox
    Friend WithEvents Lbl_T_Noy As Label
    Friend WithEvents Txt_T_Nox As TextBox
    Friend WithEvents Lbl_T_Nox As Label
    Friend WithEvents Txt_D_Noy As TextBox
    Friend WithEvents Lbl_D_Noy As Label
    ''' <summary>
    ''' This locate button and id textbox pair mirror the id and locate controls of the power type
    ''' group above.
    ''' </summary>
    Friend WithEvents Btn_Localiza_Reles As Button
    Friend WithEvents Txt_Id_Reles As TextBox

    ''' <summary>
    ''' Dim at class level makes these fields Private, so only code in this class can reach them.
    ''' Until they are assigned, the strings are Nothing, the Double is 0 and the Boolean is False.
    ''' </summary>
    Dim istr_Criterion_Owner As String
    Dim idbl_Ctrl_Ids As Double
    Dim ibln_control_search As Boolean
    Dim istr_Method_Exclude_Form_List As String
    Dim istr_Table_Name As String
    Dim istr_View_Name As String
    ''' <summary>
    ''' The array is declared without bounds, so it stays Nothing until an array is assigned to it.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As System.Windows.Forms.Control

End Class
