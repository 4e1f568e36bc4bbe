' Declares, as one part of a partial Windows Forms class, the fields that hold the form's controls
' so the other parts of the class can create, lay out and read them. Each control field is Friend
' WithEvents, so any method in the class with a Handles clause on that field is hooked up
' automatically whenever the field is assigned. The controls are grouped under panels and table
' layout panels. They include grids with add and remove buttons, and sets of fields suffixed Old
' and New.
Imports Falcon_Dic.Variaveis_Formularios
Imports Falcon_Dic.Variaveis_Formularios.Enumerados
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Rel
Imports Falcon_Sys.Enumerados
Imports Falcon_Sys.Firebird

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Ramal_Ligacao_Dmv

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-visual components under the designer pattern; like any unassigned reference field
    ''' it stays Nothing until code assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'Rodapé do Formulário Principal

    Friend WithEvents Lbl_Sub_Ordem_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ordem_Saida_Almox As System.Windows.Forms.Label
    Friend WithEvents Pnl_Laudo_Almox As System.Windows.Forms.Panel
    Friend WithEvents Tlp_Ramal_Ligacao_Laudo_Dmv As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Dwg_Ramal_Ligacao_Laudo_Dmv As System.Windows.Forms.DataGridView
    Friend WithEvents Tlp_Ramal_Ligacao_Laudo_Dmv_Action As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Because these buttons are WithEvents, assigning a new instance to the field unhooks
    ''' Handles-based handlers from the old button and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Btn_Adiciona_Ramal_Ligacao_Laudo_Dmv As System.Windows.Forms.Button
    Friend WithEvents Btn_Remove_Ramal_Ligacao_Laudo_Dmv As System.Windows.Forms.Button
    Friend WithEvents Pnl_Laudo_Almox_Dados As System.Windows.Forms.Panel
    Friend WithEvents Btn_Localiza_Laudo_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Laudo As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tipo_Ordem_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Sub_Ordem_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ordem_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Data_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Data_Apontamento_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Pnl_Laudo_Almox_Total As System.Windows.Forms.Panel
    ''' <summary>
    ''' Renaming these generically named controls means updating every reference and Handles clause
    ''' to them in the other parts of the partial class.
    ''' </summary>
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Tlp_Validacao As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Tlp_Validacao_Requisicao As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Dwg_Valida_Total_Instalar As System.Windows.Forms.DataGridView
    Friend WithEvents Txt_Analise_Requisicao As System.Windows.Forms.TextBox
    Friend WithEvents Tlp_Validacao_Laudo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Txt_Analise_Laudo As System.Windows.Forms.TextBox
    Friend WithEvents Dwg_Valida_Total_Retirar As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Date fields come in Old and New pairs, each text box with its own label; the same suffix
    ''' convention repeats for the situation fields below.
    ''' </summary>
    Friend WithEvents Txt_Dt_Instalacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Retirado_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirado_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Instalacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Instalacao_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Dt_Retirado_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Dt_Retirado_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Conta As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Livro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Zona As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Zona As System.Windows.Forms.Label
    ''' <summary>
    ''' Each situation is split across three text boxes, Id, Sg and Ds, on both the Old and the New
    ''' side.
    ''' </summary>
    Friend WithEvents Txt_Id_Situacao_Ramal_Ligacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Ramal_Ligacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Ramal_Ligacao_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Ramal_Ligacao_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Situacao_Ramal_Ligacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Situacao_Ramal_Ligacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Situacao_Ramal_Ligacao_New As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Situacao_Ramal_Ligacao_New As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Qtd_Uc_New As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Qtd_Uc_New As System.Windows.Forms.Label

    ''' <summary>
    ''' Unlike the controls, this Call_Forms field is Private and not WithEvents, so no Handles
    ''' clause can bind to its events.
    ''' </summary>
    Private icls_Parameters_Forms As Call_Forms

End Class
