' Declares a Windows form's controls and state fields, marked as designer-generated and Partial so
' that other declarations of the class can supply its logic. Three lookup groups, for
' Tipo_Controle, Material_Almox and Regiao, each pair an id text box and a description text box
' with a locate button and first, previous, next and last buttons. Tipo_Controle and Regiao also
' have a code text box and a cadastro button. A refresh button and a retirement date picker sit
' beside them, and private fields hold names, ids, a search flag and two control arrays.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    'Required by Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents keeps any Handles clause on these fields bound to whichever control instance is
    ''' assigned to them, including later reassignments.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Btn_Cadastro_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Txt_Sg_Tipo_Controle As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tipo_Controle As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Tipo_Controle As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Tipo_Controle As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reg_Ult_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Regiao As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Sg_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Ds_Regiao As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Cadastro_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Regiao As System.Windows.Forms.Button
    Friend WithEvents Btn_Refresh_Mcpse As System.Windows.Forms.Button
    Friend WithEvents Dtp_Dt_Retirado As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Retirado As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim makes these fields Private; the strings start as Nothing and the Doubles
    ''' as 0 until assigned.
    ''' </summary>
    Dim istr_Criterion_Owner As String
    Dim idbl_Ctrl_Ids As Double
    Dim ibln_control_search As Boolean
    Dim istr_Method_Exclude_Form_List As String
    Dim istr_Table_Name As String
    Dim istr_View_Name As String
    Dim idbl_Id_Project As Double

    Dim idbl_Id_Tipo_Prj_Movto_Item As Double
    Dim idbl_Id_Ordem As Double

    ''' <summary>
    ''' Both arrays are declared without bounds, so they are Nothing until assigned, and iterating
    ''' them before that throws.
    ''' </summary>
    Dim ICtrl_Fields_Control_Search() As System.Windows.Forms.Control
    Dim ICtrl_Warehouse_Fields_Control_Search() As System.Windows.Forms.Control

End Class
