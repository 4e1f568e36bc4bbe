' Declares the controls of a Windows Forms form as class fields: a group box with a grid and order
' and date text boxes, a second group box of read-only style field groups, a two-page tab control,
' a toolbar and a status strip. Each control is a Friend WithEvents field, so code anywhere in
' this partial class can attach handlers with Handles clauses. The imports of Falcon classes let
' their shared members be called without qualifying them by class name. The regions below hold
' comments only and declare no state.
Imports System.Drawing.Drawing2D

Imports Falcon_Dic.Cls_Dic_Dados
Imports Falcon_Dic.Cls_Dic_Campo
Imports Falcon_Rel.Cls_Rel_Dados
Imports Falcon_Sup.Cls_Sup_Combo_Box
Imports Falcon_Sup.Cls_Sup_Data_Grid_View
Imports Falcon_Sup.Cls_Sup_Mensagem_Aviso
Imports Falcon_Sys.Cls_Sys_Inicializacao
Imports Falcon_Rel.Cls_Rel_Inicializacao
Imports Falcon_Sys.Cls_Sys_Rotinas_Sistema
Imports Falcon_Dic.Cls_Dic_Combo_Box
Imports Falcon_Rel.Cls_Rel_Rotinas_Relatorio
Imports Falcon_Sup.Cls_Sup_Text_Box
Imports Falcon_Sup.Cls_Sup_Mask_Box
Imports Falcon_Sup.Cls_Sup_Rich_Text_Box
Imports Falcon_Sup.Cls_Sup_Inicializacao
Imports Falcon_Sys.Cls_Sys_Dados
Imports Falcon_Sup.Cls_Sup_Validacao
Imports Falcon_Sys.Cls_Sys_Mensagem_Aviso
Imports Falcon_Sup.Cls_Sup_Combo_Check
Imports Falcon_Rel.Cls_Rel_Rotinas


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Movimento_Eq_Regulador_Dmv
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Container for the grid and the order and date fields below; moving or hiding it affects all
    ''' of them together.
    ''' </summary>
    Friend WithEvents Gbx_Laudo_Almox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Grid of detail rows; because it is WithEvents, replacing this field at run time detaches
    ''' handlers from the old grid and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Dwg_Laudo_Det_Almox As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Order, sub-order and type text boxes each pair with the label of the same suffix; renaming
    ''' one breaks that visual pairing but not the compiled bindings.
    ''' </summary>
    Friend WithEvents Txt_Id_Ordem_Laudo_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Ordem_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Sub_Ordem_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ordem_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Sub_Ordem_Laudo_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Tipo_Ordem_Laudo_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ordem_Laudo_Almox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Two date text boxes; they are plain TextBox controls, not date pickers, so any parsing or
    ''' validation of the text is left to the code that reads them.
    ''' </summary>
    Friend WithEvents Txt_Data_Apontamento_Laudo_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Apontamento_Laudo_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Data_Laudo_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data_Laudo_Almox As System.Windows.Forms.Label
    ''' <summary>
    ''' Group for the values carried with the Old suffix; each attribute is a set of text boxes with
    ''' Id, Ds and Vl or Sg prefixes sharing one label.
    ''' </summary>
    Friend WithEvents Gbx_Eq_Regulador_Old As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Corrrente spelling with three r is part of the field names; handlers and references must
    ''' use it exactly.
    ''' </summary>
    Friend WithEvents Txt_Vl_Tipo_Corrrente_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Corrrente_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Corrrente_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Corrrente_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Tipo_Eq_Regulador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Eq_Regulador_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Eq_Regulador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Eq_Regulador_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Material_Almox_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Material_Almox_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Vl_Tipo_Potencia_Aparente_Old As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Potencia_Aparente_Old As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Potencia_Aparente_Old As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Id_Tipo_Potencia_Aparente_Old As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Tab control holding the validation page and the Laudo page; controls on an unselected page
    ''' still exist and keep their values.
    ''' </summary>
    Friend WithEvents Tcl_Dados As System.Windows.Forms.TabControl
    Friend WithEvents Tcl_Dados_Tpg_Validacao As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Table layout on the validation page arranging the two analysis text boxes.
    ''' </summary>
    Friend WithEvents Tlp_Validacao As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Txt_Analise_Requisicao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Analise_Laudo As System.Windows.Forms.TextBox
    Friend WithEvents Tcl_Dados_Tpg_Laudo As System.Windows.Forms.TabPage
    Friend WithEvents Gbx_Laudo As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Parecer As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Toolbar buttons declared out of toolbar order; their on-screen order comes from how they are
    ''' added to the ToolStrip, not from this declaration order.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Status strip with three labels for registration date, last movement and user and date text.
    ''' </summary>
    Friend WithEvents Sts_Barra_Situacao As System.Windows.Forms.StatusStrip
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Ultima_Movimentacao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Sts_Barra_Situacao_Tssl_Usuario_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' ToolStrip hosting the record buttons: new, save, delete, find, print, and the navigation
    ''' group.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Novo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Localizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Navigation buttons for first, previous, next and last record, separated from the other
    ''' groups by the separators above.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton

#Region "CONTROLE DE REGISTRO"

    '= VARIÁVEIS =========================================================================================================

#End Region

#Region "CONTROLE DE FECHAMENTO DO FORMULÁRIO"

    'Variável responsável por carregar o valor gerado na tela de pré-movimentação, 

    'Variável responsável por validar propriedade Enabled das combos de filtro, durante os eventos de seleção das Grids, do FORM superior (Busca),
    '-- OU -- execução de rotinas do botão Localizar

    'Variável responsável por armazenar o nome do método configurado no registro da UD responsável por acionar o FalconMov que regitra os dados de exclusão (Ver registro para detalhes):

#End Region

End Class
