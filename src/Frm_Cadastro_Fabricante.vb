Imports Falcon_Dic.Layout
Imports Falcon_Dic.Classes
Imports Falcon_Dic.Validacao
Imports Falcon_Dic
Imports Falcon_Sys
Imports Falcon_Sup

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Fabricante
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Txt_Id_Cep_Logradouro As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Cep_Logradouro As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Cep_Logradouro As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Cep_Logradouro As System.Windows.Forms.Button
    ''' <summary>
    ''' One ToolTip serves as the help text for all controls on the form.
    ''' </summary>
    Friend WithEvents Ttp_TextoAjuda As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The link to the matching manufacturer in the measurement database has Id, Sg and Ds boxes
    ''' and a search button, but no navigation or registration buttons like the other lookups.
    ''' </summary>
    Friend WithEvents lbl_Medicao As Label
    Friend WithEvents txt_Ds_Fabricante_Bd_Medicao As TextBox
    Friend WithEvents btn_Localiza_Fabricante_Bd_Medicao As Button
    Friend WithEvents txt_Id_Fabricante_Bd_Medicao As TextBox
    Friend WithEvents txt_Sg_Fabricante_Bd_Medicao As TextBox

#Region " Variaveis_Inicializadas "
    '----------------------------------------------------------------------------------
    'Variavel com a chave da tela de criterio
    '----------------------------------------------------------------------------------
    Private istr_Criterion_Owner As String

    '---------------------------------------------------------------------------------------
    'variavel que controla a geracao do ctrl_id (codigo da tabela)
    '---------------------------------------------------------------------------------------
    Private idbl_Ctrl_Ids As Double

    '----------------------------------------------------------------------
    'Variavel para controlar se e uma inclusao ou alteracao
    '----------------------------------------------------------------------
    Private ibln_control_search As Boolean

    '------------------------------------------------------------------------------------------------
    'variavel para tratar quando o button de excluir tiver que chamar o form de critério
    '------------------------------------------------------------------------------------------------
    Private istr_Method_Exclude_Form_List As String

#End Region

#Region " Variaveis Globais "
    '-----------------------------
    'Nome da tabela principal
    '-----------------------------
    Private istr_Table_Name As String
    ''' <summary>
    ''' The view name is kept apart from istr_Table_Name, so reading and writing can use different
    ''' database objects.
    ''' </summary>
    Private istr_View_Name As String
    '----------------------------------------------------------
    'Nome dos controles de campo de dados a serem tratados.
    '----------------------------------------------------------
    Private ICtrl_Fields_Control_Search() As Control
#End Region

End Class
