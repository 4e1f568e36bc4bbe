' Declares the controls and class-wide fields of a designer-generated partial Windows Forms class.
' Every control is Friend WithEvents, so any method of the class can attach handlers to it with a
' Handles clause, and other code in the assembly can reach it. The Imports bring printing, ADODB
' and Falcon_Dic names into scope for this part of the class. The three fields at the end keep
' state that all of the class's methods share.
Imports System.Drawing.Printing
Imports ADODB
Imports Falcon_Dic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Saida_Almox text boxes sit under three labels (Tipo, Sub_Ordem, Ordem), while the Id and
    ''' both date boxes have no label declared for them. Values live in TextBox controls as strings,
    ''' so any date or number conversion happens in the code that reads them.
    ''' </summary>
    Friend WithEvents Lbl_Ramal_Ligacao_Tipo_Ordem_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ramal_Ligacao_Tipo_Ordem_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ramal_Ligacao_Sub_Ordem_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ramal_Ligacao_Id_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ramal_Ligacao_Sub_Ordem_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ramal_Ligacao_Ordem_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ramal_Ligacao_Data_Saida_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ramal_Ligacao_Data_Requisicao_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ramal_Ligacao_Ordem_Saida_Almox As System.Windows.Forms.Label
    ''' <summary>
    ''' Id, Sg and Ds text boxes share one label. The same triple appears for Situacao_Eq_Medidor,
    ''' Posicao_Un_Consumidor and Situacao_Un_Consumidor, though Id_Situacao_Un_Consumidor is
    ''' declared apart from its Sg and Ds boxes.
    ''' </summary>
    Friend WithEvents Txt_Ds_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Proprietario As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Proprietario As System.Windows.Forms.Label
    ''' <summary>
    ''' These four check boxes are independent. Each exposes True or False through Checked, and
    ''' nothing here ties one to another.
    ''' </summary>
    Friend WithEvents Chk_Eq_Medidor As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Ramal_Ligacao As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Sucata_Ramal_Ligacao As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Sucata_Eq_Medidor As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each date is paired with its own label but is held as free text, not a DateTime, so a blank
    ''' or badly formed entry is only caught where the text is parsed.
    ''' </summary>
    Friend WithEvents Txt_Ramal_Ligacao_Dt_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ramal_Ligacao_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ramal_Ligacao_Dt_Retirado As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ramal_Ligacao_Dt_Retirado As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Situacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Eq_Medidor_Dt_Instalacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Eq_Medidor_Dt_Instalacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Eq_Medidor_Dt_Retirado As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Eq_Medidor_Dt_Retirado As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Situacao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Posicao_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Posicao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Posicao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Posicao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Sg_Situacao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Situacao_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Dt_Conexao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Conexao As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Desativacao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Desativacao As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Desligamento As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Desligamento As System.Windows.Forms.Label

   '----------------------------------------------------------------------------------------------------
   'global da classe
   '----------------------------------------------------------------------------------------------------
   Dim idte_os_conclusion As Date
   ''' <summary>
   ''' Dim at class level makes this field and the one above it Private. A Date field holds
   ''' Date.MinValue until it is assigned, so reading it earlier gives that value rather than an
   ''' error.
   ''' </summary>
   Dim idte_moviment As Date
   ''' <summary>
   ''' Being a reference type, this stays Nothing until it is assigned, so calling its members
   ''' before then raises NullReferenceException.
   ''' </summary>
   Dim icls_Parameters_Forms As Clas_Forms.Call_Forms

End Class
