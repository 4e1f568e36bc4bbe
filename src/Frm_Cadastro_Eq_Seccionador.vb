' Declares the fields of a Windows Forms form class that is marked as designer-generated and split
' across partial declarations. Its controls are Friend WithEvents, so handler methods in other
' parts of the class can attach through Handles clauses, and code anywhere in the same assembly
' can reach them. Several controls form lookup groups that repeat one layout: an Id text box, a Sg
' or Vl text box, a Ds text box, a Localiza button, Pri, Ant, Prox and Ult buttons, and a Cadastro
' button. Three private fields hold working state that is Nothing until assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one of them detaches its
    ''' Handles-bound handlers from the old instance and attaches them to the new one. Assigning
    ''' Nothing leaves those handlers unattached.
    ''' </summary>
    Friend WithEvents Btn_Reg_Pri_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Meio_Isolante As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Meio_Isolante As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Meio_Isolante As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Meio_Isolante As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Tipo_Classe_Tensao group declares all four of the Ult, Pri, Prox and Ult buttons. It
    ''' pairs its Id and Ds text boxes with a Vl text box instead of the Sg text box that the
    ''' Tipo_Meio_Isolante group uses.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Vl_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Classe_Tensao As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Classe_Tensao As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TabPage is shown only after it is added to a TabControl's TabPages collection. The field
    ''' declaration alone does not place it on the form.
    ''' </summary>
    Friend WithEvents Tcl_Dados_Tpg_Localizacao As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Numero_Serie As System.Windows.Forms.Label
    Friend WithEvents Lbl_Modelo As System.Windows.Forms.Label
    Friend WithEvents Txt_Nr_Serie As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Modelo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Alimentador, Fabricante and Conjunto_Eletrico share the Sg and Ds text box and Pri, Ant,
    ''' Prox and Ult button pattern. Their declarations are interleaved here rather than grouped per
    ''' entity.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Txt_Ds_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Pri_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Alimentador As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Conjunto_Eletrico As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Fabricante As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Conjunto_Eletrico As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Fabricante As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Alimentador As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Fabricante As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A1 through A4, Tuc, Cm and Ti each pair a code text box and a Ds text box with a label. A5
    ''' and Odi have only a text box and a label.
    ''' </summary>
    Friend WithEvents Txt_A5 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_A5 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_A4 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A4 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_A4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_A3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A3 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_A3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_A2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_A2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_A1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_A1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_A1 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tuc As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Tuc As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tuc As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Cm As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Cm As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cm As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Ti As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ti As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ti As System.Windows.Forms.Label
    Friend WithEvents Txt_Odi As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Odi As System.Windows.Forms.Label
    Friend WithEvents Btn_Reg_Ult_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Regiao group has the full lookup layout: Id, Sg and Ds text boxes, a Localiza button,
    ''' Pri, Ant, Prox and Ult buttons, and a Cadastro button.
    ''' </summary>
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Refresh_Mcpse As System.Windows.Forms.Button
    ''' <summary>
    ''' A DateTimePicker's Value is a DateTime structure, so it always holds some date and is never
    ''' Nothing. An unset date can only be told apart through other state, such as the ShowCheckBox
    ''' and Checked properties.
    ''' </summary>
    Friend WithEvents Dtp_Dt_Retirado As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Retirado As System.Windows.Forms.Label

    '   Objetivo ...: Variaveis Utilizandas internamente no Formulario
    ''' <summary>
    ''' An array declared without bounds is Nothing until assigned, and reading its Length or
    ''' looping over it before then throws NullReferenceException. Its elements are typed Control.
    ''' ToolStripButton and ToolStripStatusLabel derive from ToolStripItem, not Control, so toolbar
    ''' and status items cannot be stored in it.
    ''' </summary>
    Private ictrl_Fields_Control_Search() As Control
    ''' <summary>
    ''' Like the array above, this field is Nothing until assigned and can hold only Control-derived
    ''' items. Because it is a separate array, filling one of the two leaves the other untouched.
    ''' </summary>
    Private ictrl_Warehouse_Fields_Control_Search() As Control
    ''' <summary>
    ''' Being Private, this field is reachable only from within this class. It stays Nothing until
    ''' some member of the class assigns it, so any member use before that point fails with
    ''' NullReferenceException.
    ''' </summary>
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms
End Class
