Imports Falcon_Cad.Frm_Eq_Medidor_Cad
Imports Falcon_Cad.Frm_Tipo_Motivo_Movimento_Lcz

Imports Falcon_Dic.Cls_Args_Eq_Medidor
Imports Falcon_Dic.Cls_Args_Movimento_Eq_Medidor
Imports Falcon_Dic.Cls_Args_Patrimonio

Imports Falcon_Sys.Cls_Valida_Acesso
Imports Falcon_Sys.Cls_Win_Api

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls of a Windows Forms screen as the designer half of a partial form
    ''' class, and the form's logic reaches them through these Friend fields. Lookups appear as text
    ''' boxes that share one stem and differ by the prefixes Id, Sg and Ds. Many stems come in
    ''' pairs, one ending in _Old and one with no suffix or ending in _New, so the current value can
    ''' sit beside the earlier one. Every field is WithEvents, so handlers with Handles clauses
    ''' follow whichever instance the field holds.
    ''' </summary>
    Friend WithEvents Txt_Sequencia_Os As TextBox
    ''' <summary>
    ''' Gbx_Pat is named as the group for the Pat, Regiao and Pat_Det boxes below, but the nesting
    ''' is set where the controls are built, not by these declarations.
    ''' </summary>
    Friend WithEvents Gbx_Pat As GroupBox
    ''' <summary>
    ''' The Regiao boxes come twice. The _Old set and the unsuffixed set each hold an Id, Sg and Ds
    ''' box, so code that fills one set must fill its partner the same way.
    ''' </summary>
    Friend WithEvents Lbl_Regiao_Old As Label
    Friend WithEvents Txt_Id_Regiao_Old As TextBox
    Friend WithEvents Txt_Sg_Regiao_Old As TextBox
    Friend WithEvents Txt_Ds_Regiao_Old As TextBox
    Friend WithEvents Lbl_Regiao As Label
    Friend WithEvents Txt_Id_Regiao As TextBox
    Friend WithEvents Txt_Sg_Regiao As TextBox
    Friend WithEvents Txt_Ds_Regiao As TextBox
    ''' <summary>
    ''' Button fields are WithEvents so that a Handles clause can bind their Click handlers. If a
    ''' new button instance is assigned to the field, the handlers move with it.
    ''' </summary>
    Friend WithEvents Btn_Cadastro_Pat As Button
    Friend WithEvents Btn_Localiza_Pat As Button
    ''' <summary>
    ''' Txt_Id_Pat and Txt_Ds_Pat have no Sg box, unlike the Regiao and Eq_Medidor lookups, so code
    ''' that treats these lookups generically cannot assume three boxes.
    ''' </summary>
    Friend WithEvents Txt_Id_Pat As TextBox
    Friend WithEvents Txt_Ds_Pat As TextBox
    Friend WithEvents Lbl_Id_Pat As Label
    Friend WithEvents Lbl_Sequencia_Os As Label
    Friend WithEvents Lbl_Pat_Det_Old As Label
    Friend WithEvents Txt_Id_Pat_Det_Old As TextBox
    ''' <summary>
    ''' Pat_Det is split over an Id box plus Modelo, Cod and Sub boxes. The _Old and unsuffixed sets
    ''' have the same four parts, declared in a different order.
    ''' </summary>
    Friend WithEvents Txt_Pat_Det_Modelo_Ordem_Bd_Vida_Old As TextBox
    Friend WithEvents Txt_Pat_Det_Cod_Ordem_Bd_Vida_Old As TextBox
    Friend WithEvents Txt_Pat_Det_Sub_Ordem_Bd_Vida_Old As TextBox
    Friend WithEvents Txt_Pat_Det_Sub_Ordem_Bd_Vida As TextBox
    Friend WithEvents Lbl_Pat_Det As Label
    Friend WithEvents Txt_Id_Pat_Det As TextBox
    Friend WithEvents Txt_Pat_Det_Modelo_Ordem_Bd_Vida As TextBox
    Friend WithEvents Txt_Pat_Det_Cod_Ordem_Bd_Vida As TextBox
    ''' <summary>
    ''' The Inicio and Termino dates are held as TextBox text, not as DateTime, so any use as a date
    ''' needs a parse.
    ''' </summary>
    Friend WithEvents Txt_Dt_Termino As TextBox
    Friend WithEvents Txt_Dt_Inicio As TextBox
    Friend WithEvents Lbl_Dt_Termino As Label
    Friend WithEvents Lbl_Dt_Inicio As Label
    ''' <summary>
    ''' Btn_Localiza_Outro_Laudo is a separate button from Btn_Localiza_Pat and shares no field with
    ''' it.
    ''' </summary>
    Friend WithEvents Btn_Localiza_Outro_Laudo As Button
    Friend WithEvents Lbl_Laudo As Label
    Friend WithEvents Txt_Ds_Laudo_Almox As TextBox
    Friend WithEvents Txt_Id_Laudo_Almox As TextBox
    Friend WithEvents Lbl_Saida As Label
    Friend WithEvents Txt_Ds_Saida_Almox As TextBox
    Friend WithEvents Txt_Id_Saida_Almox As TextBox
    ''' <summary>
    ''' Tcl_Dados and its four TabPage fields declared here, Principal, Almoxarifado, Validacao and
    ''' Laudo, hold the form's pages. Tab order comes from how the pages are added, not from the
    ''' order of these declarations.
    ''' </summary>
    Friend WithEvents Tcl_Dados As TabControl
    Friend WithEvents Tcl_Dados_Tpg_Principal As TabPage
    Friend WithEvents Tcl_Dados_Tpg_Almoxarifado As TabPage
    Friend WithEvents Tcl_Dados_Tpg_Validacao As TabPage
    ''' <summary>
    ''' The _Old and _New Eq_Medidor groups mirror each other stem for stem: Tipo_Fases_Polos,
    ''' Grandeza_Medida_Eq_Medidor, Material_Almox and Tipo_Eq_Medidor, each with Id and Ds and most
    ''' with Sg.
    ''' </summary>
    Friend WithEvents Gbx_Eq_Medidor_Old As GroupBox
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos_Old As TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos_Old As Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos_Old As TextBox
    Friend WithEvents Txt_Id_Tipo_Fases_Polos_Old As TextBox
    Friend WithEvents Txt_Sg_Grandeza_Medida_Eq_Medidor_Old As TextBox
    Friend WithEvents Lbl_Grandeza_Medida_Eq_Medidor_Old As Label
    Friend WithEvents Txt_Ds_Grandeza_Medida_Eq_Medidor_Old As TextBox
    Friend WithEvents Txt_Id_Grandeza_Medida_Eq_Medidor_Old As TextBox
    Friend WithEvents Lbl_Material_Almox_Old As Label
    Friend WithEvents Txt_Ds_Material_Almox_Old As TextBox
    Friend WithEvents Txt_Id_Material_Almox_Old As TextBox
    Friend WithEvents Txt_Sg_Tipo_Eq_Medidor_Old As TextBox
    Friend WithEvents Lbl_Tipo_Eq_Medidor_Old As Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Medidor_Old As TextBox
    Friend WithEvents Txt_Id_Tipo_Eq_Medidor_Old As TextBox
    Friend WithEvents Gbx_Eq_Medidor_New As GroupBox
    Friend WithEvents Txt_Sg_Tipo_Fases_Polos_New As TextBox
    Friend WithEvents Lbl_Tipo_Fases_Polos_New As Label
    Friend WithEvents Txt_Ds_Tipo_Fases_Polos_New As TextBox
    Friend WithEvents Txt_Id_Tipo_Fases_Polos_New As TextBox
    Friend WithEvents Txt_Sg_Grandeza_Medida_Eq_Medidor_New As TextBox
    Friend WithEvents Lbl_Grandeza_Medida_Eq_Medidor_New As Label
    Friend WithEvents Txt_Ds_Grandeza_Medida_Eq_Medidor_New As TextBox
    Friend WithEvents Txt_Id_Grandeza_Medida_Eq_Medidor_New As TextBox
    Friend WithEvents Lbl_Material_Almox_New As Label
    Friend WithEvents Txt_Ds_Material_Almox_New As TextBox
    Friend WithEvents Txt_Id_Material_Almox_New As TextBox
    Friend WithEvents Txt_Sg_Tipo_Eq_Medidor_New As TextBox
    Friend WithEvents Lbl_Tipo_Eq_Medidor_New As Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Medidor_New As TextBox
    Friend WithEvents Txt_Id_Tipo_Eq_Medidor_New As TextBox
    Friend WithEvents Gbx_Laudo_Almox As GroupBox
    ''' <summary>
    ''' The two DataGridView fields, Dwg_Laudo_Det_Almox and Dwg_Saida_Det_Almox, sit beside the
    ''' order boxes (Id, Ordem, Tipo, Sub) and the date boxes of their group.
    ''' </summary>
    Friend WithEvents Dwg_Laudo_Det_Almox As DataGridView
    Friend WithEvents Txt_Id_Ordem_Laudo_Almox As TextBox
    Friend WithEvents Lbl_Tipo_Ordem_Laudo_Almox As Label
    Friend WithEvents Lbl_Sub_Ordem_Laudo_Almox As Label
    Friend WithEvents Lbl_Ordem_Laudo_Almox As Label
    Friend WithEvents Txt_Sub_Ordem_Laudo_Almox As TextBox
    Friend WithEvents Txt_Tipo_Ordem_Laudo_Almox As TextBox
    Friend WithEvents Txt_Ordem_Laudo_Almox As TextBox
    Friend WithEvents Txt_Data_Apontamento_Laudo_Almox As TextBox
    Friend WithEvents Lbl_Data_Apontamento_Laudo_Almox As Label
    Friend WithEvents Txt_Data_Laudo_Almox As TextBox
    Friend WithEvents Lbl_Data_Laudo_Almox As Label
    Friend WithEvents Gbx_Saida_Almox As GroupBox
    Friend WithEvents Dwg_Saida_Det_Almox As DataGridView
    Friend WithEvents Txt_Id_Ordem_Saida_Almox As TextBox
    Friend WithEvents Lbl_Tipo_Ordem_Saida_Almox As Label
    Friend WithEvents Lbl_Sub_Ordem_Saida_Almox As Label
    Friend WithEvents Lbl_Ordem_Saida_Almox As Label
    Friend WithEvents Txt_Sub_Ordem_Saida_Almox As TextBox
    Friend WithEvents Txt_Tipo_Ordem_Saida_Almox As TextBox
    Friend WithEvents Txt_Ordem_Saida_Almox As TextBox
    Friend WithEvents Txt_Data_Saida_Almox As TextBox
    Friend WithEvents Lbl_Data_Saida_Almox As Label
    Friend WithEvents Txt_Data_Requisicao_Almox As TextBox
    Friend WithEvents Lbl_Data_Requisicao_Almox As Label
    ''' <summary>
    ''' Txt_Analise_Requisicao and Txt_Analise_Laudo are free-text boxes with no Id, Sg or Ds
    ''' partners.
    ''' </summary>
    Friend WithEvents Txt_Analise_Requisicao As TextBox
    Friend WithEvents Txt_Sg_Tipo_Padrao_Medicao As TextBox
    Friend WithEvents Lbl_Tipo_Padrao_Medicao As Label
    Friend WithEvents Txt_Ds_Tipo_Padrao_Medicao As TextBox
    Friend WithEvents Txt_Id_Tipo_Padrao_Medicao As TextBox
    Friend WithEvents Tcl_Dados_Tpg_Laudo As TabPage
    Friend WithEvents Gbx_Laudo As GroupBox
    Friend WithEvents Txt_Parecer As TextBox
    Friend WithEvents Txt_Analise_Laudo As TextBox
    ''' <summary>
    ''' Tlp_Validacao is a TableLayoutPanel, so controls placed in it are positioned by row and
    ''' column cells rather than by fixed coordinates.
    ''' </summary>
    Friend WithEvents Tlp_Validacao As TableLayoutPanel

#Region " Variáveis "

    ''' <summary>
    ''' DateTime is a value type, so this starts at DateTime.MinValue (01/01/0001), never Nothing. A
    ''' check for "not set yet" has to compare against that value.
    ''' </summary>
    Private idte_moviment As DateTime

#End Region

End Class
