' Declares the fields of a designer-generated Windows Forms form: labels, text boxes, buttons,
' group boxes, a panel and a tab page, plus a data table, data set and data row kept at form
' level. The controls come in groups that share a name suffix, such as _Bitola_Fase_1,
' _Tipo_Classe, _Un_Consumidor, _Material_Almox and _Tipo_Protecao. Each group pairs Id and Ds
' text boxes with a Localiza button, and most also carry Reg_Pri, Reg_Ant, Reg_Prox and Reg_Ult
' buttons. Because the fields are WithEvents, handlers declared with Handles clauses on them
' attach automatically. Option Strict and Option Explicit require declared variables and explicit
' narrowing conversions throughout.
Option Strict On
Option Explicit On

Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Montar_Atributos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned; as an IContainer it can hold
    ''' non-visual components so they are disposed together.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Bitola_Fase_2 group has only a label, Ds and Id text boxes and a Localiza button,
    ''' without the Sg box, Cadastro button and Reg_ buttons that the Bitola_Fase_1 group below
    ''' carries.
    ''' </summary>
    Friend WithEvents lbl_Bitola_Fase_2 As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_Bitola_Fase_2 As System.Windows.Forms.Button
    Friend WithEvents txt_Id_Bitola_Fase_2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Reg_Ult_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Prox_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Ant_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Cadastro_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents txt_Sg_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Bitola_Fase_1 As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_Bitola_Fase_1 As System.Windows.Forms.Button
    Friend WithEvents txt_Id_Bitola_Fase_1 As System.Windows.Forms.TextBox
    Friend WithEvents tclDados_Condutor_tpgOutros As System.Windows.Forms.TabPage
    Friend WithEvents txt_Vl_Fator_Conversao As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Vl_Fator_Conversao As System.Windows.Forms.Label
    Friend WithEvents gbx_Dados_Corrente As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Vl_Corrente_Maxima As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Vl_Corrente_Maxima As System.Windows.Forms.Label
    Friend WithEvents txt_Vl_Corrente_Nominal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Vl_Corrente_Nominal As System.Windows.Forms.Label
    Friend WithEvents gbx_Dados_R1_X1_Positiva As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Vl_X1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Vl_X1 As System.Windows.Forms.Label
    Friend WithEvents txt_Vl_R1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Vl_R1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_Reg_Ult_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Pri_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Prox_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents btn_Reg_Ant_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents btn_Cadastro_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents txt_Sg_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Tipo_Classe As System.Windows.Forms.Label
    Friend WithEvents txt_Ds_Tipo_Classe As System.Windows.Forms.TextBox
    Friend WithEvents btn_Localiza_Tipo_Classe As System.Windows.Forms.Button
    Friend WithEvents txt_Id_Tipo_Classe As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Un_Consumidor group has a Cadastro button but no Sg text box; VB names are
    ''' case-insensitive, so the capitalised Btn_ and Txt_ prefixes bind like the lowercase ones.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Un_Consumidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Un_Consumidor As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Un_Consumidor As System.Windows.Forms.Button
    ''' <summary>
    ''' The Material_Almox group has neither an Sg text box nor a Cadastro button, unlike the
    ''' Tipo_Classe and Tipo_Protecao groups.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Protecao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Protecao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Protecao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Protecao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Protecao As System.Windows.Forms.TextBox

#Region "Declarações"

    ''' <summary>
    ''' Dim at class level makes these fields Private and per form instance, so every method of the
    ''' form shares the same table and data set; both are created with the form, and the new table
    ''' is not part of idts_Dados until added to its Tables collection.
    ''' </summary>
    Dim idtb_Tabela As New DataTable
    Dim idts_Dados As New DataSet
    ''' <summary>
    ''' No New here, so the row is Nothing until a method assigns one, and member access before that
    ''' throws NullReferenceException.
    ''' </summary>
    Dim idtr_Registros As DataRow

#End Region

End Class
