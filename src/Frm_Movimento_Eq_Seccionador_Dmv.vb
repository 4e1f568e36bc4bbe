' Declares, as one partial part of a Windows Forms form class, the controls the form holds and one
' private field. Every control is a Friend WithEvents field, so handlers in any part of the class
' can bind to it with Handles clauses, and other code in the same assembly can read it. Several
' values show as Id, Sg and Ds text boxes beside a Label, and several fields carry Old or New
' suffixes. No field is initialized here, so each stays Nothing until something assigns it.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Controle_Erro
Imports Falcon_Sup.Biblioteca_Visual_Basic
Imports Falcon_Sys.Conexao
Imports Falcon_Rel.My_Reports.Laudo_Movimento
Imports Falcon_Rel.My_Reports.Os_Orcamento
Imports Falcon_Sup.Verificacao_Numerica
Imports Falcon_Sup.Extenso

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The container field has no initializer, so it is Nothing until some code assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this field is declared WithEvents, assigning a new control to it moves any
    ''' Handles-bound event handlers to that control; the same holds for each WithEvents field
    ''' below.
    ''' </summary>
    Friend WithEvents Txt_Id_Tipo_Pnt_Causas As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Sg_Proprietario_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Proprietario_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Proprietario_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Posicao_Eq_Seccionador_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Posicao_Eq_Seccionador_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Eq_Seccionador_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Posicao_Eq_Seccionador_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Situacao_Eq_Seccionador_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Eq_Seccionador_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Seccionador_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Seccionador_New As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Outra_Saida As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Eq_Seccionador_Old As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Pnt_Mov_Clas As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Pnt_Mov_Clas As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Pnt_Mov_Clas As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Pnt_Mov_Clas As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The old and new install and removal dates are TextBox fields, so the code reads them as Text
    ''' strings, not Date values.
    ''' </summary>
    Friend WithEvents Txt_Dt_Instalacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Retirado_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirado_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Instalacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Retirado_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirado_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Status_Sub_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Status_Os_Comercial As System.Windows.Forms.TextBox

#Region " Declarações Privadas"

    ''' <summary>
    ''' Unlike the controls, this field is Private, so only this class and its partial parts can see
    ''' it, and it starts as Nothing.
    ''' </summary>
    Private icls_Parameters_Forms As Call_Forms

#End Region

End Class
