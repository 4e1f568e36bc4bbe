' Declares the form's controls as Friend WithEvents fields, plus two private fields for search
' controls and form-opening parameters, as the designer-managed half of a partial Windows Form
' class. Because the control fields are WithEvents, any Handles clause in the class binds to
' whichever control each field currently holds. Every field stays Nothing until something assigns
' it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new Button to it detaches Handles-clause
    ''' handlers from the old button and attaches them to the new one. The same holds for every
    ''' WithEvents field here.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Situacao_Segmento_Baixa_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Situacao_Segmento_Baixa_Tensao As System.Windows.Forms.Button
    Friend WithEvents Lbl_Vl_Total_Kg_Neutro As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Total_Kg_Neutro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Total_Kg_Fase As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Total_Kg_Fase As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vl_Total_Comprimento As System.Windows.Forms.Label
    Friend WithEvents Txt_Vl_Total_Comprimento As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Refresh_Mcpse As System.Windows.Forms.Button
    Friend WithEvents Lbl_Dt_Alteracao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Alteracao As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' The unqualified TextBox, Label, Button, Panel and ToolStripButton types from here on resolve
    ''' through imports to the same System.Windows.Forms types that the earlier fields name in full.
    ''' </summary>
    Friend WithEvents Txt_Ds_Tipo_Condutor As TextBox
    Friend WithEvents Txt_Sg_Tipo_Condutor As TextBox
    Friend WithEvents Txt_Id_Tipo_Condutor As TextBox
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As TextBox
    Friend WithEvents Txt_Texto As TextBox
    ''' <summary>
    ''' A ToolStripButton is an item hosted by a ToolStrip, so it sits in that strip's Items
    ''' collection, not in the form's Controls collection.
    ''' </summary>
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Dividir As ToolStripButton
    Friend WithEvents Txt_Distancia As TextBox
    Friend WithEvents Lbl_Distancia As Label
    Friend WithEvents Lbl_Material_Almox_Neutro As Label
    Friend WithEvents Txt_Ds_Material_Almox_Neutro As TextBox
    Friend WithEvents Txt_Id_Material_Almox_Neutro As TextBox
    Friend WithEvents Lbl_Material_Almox_Fase As Label
    Friend WithEvents Txt_Ds_Material_Almox_Fase As TextBox
    Friend WithEvents Txt_Id_Material_Almox_Fase As TextBox
    Friend WithEvents Btn_Retirar_Segmento_Baixa_Tensao_Dmv As Button
    Friend WithEvents Btn_Segmento_Baixa_Tensao_Dmv As Button
    Friend WithEvents Pnl_Mcpse_Atributos_Fase As Panel
    Friend WithEvents Tlp_Mcpse_Atributos As TableLayoutPanel
    Friend WithEvents Tlp_Mcpse As TableLayoutPanel
    Friend WithEvents Pnl_Mcpse_Atributos_Neutro As Panel
    Friend WithEvents Pnl_Mcpse As Panel
    Friend WithEvents Lbl_Ds_Segmento_Condutor As Label
    Friend WithEvents Lbl_Tipo_Classe_Tensao As Label
    Friend WithEvents Lbl_Texto As Label
    Friend WithEvents Pnl_Margin As Panel
    Friend WithEvents Btn_Deslocamento As Button
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Atualizar As ToolStripButton

#Region "Objetos Pai Herdeiro"

#Region "Variáveis"

    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until an array is assigned. Indexing
    ''' it or reading its Length before then throws NullReferenceException.
    ''' </summary>
    Private ictrl_Fields_Control_Search() As System.Windows.Forms.Control 'Array de controls que armazenarão os controles que participarão da pesquisa
    ''' <summary>
    ''' Like the array above, this holds Nothing until an instance is assigned.
    ''' </summary>
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms  'Variável que conterá a classe de parâmetros de configuração para a abertura de um formulário

#End Region

#End Region

End Class
