' Derives a backtick-quoted MySQL table name from the form's own name and a matching view name,
' then reads optional caller parameters. It then binds and formats the form's controls against the
' view if it exists, or the table otherwise. The constructor must set both names before calling
' Initialize_Controls, which reads them.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Tables
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Views
Imports Falcon_Dic.Clas_Ctrls_Grd_Dados
Imports Falcon_Dic.Clas_Tables_Rows
Imports Falcon_Dic.Clas_MySql
Imports Falcon_Dic.Enumerados
Imports Falcon_Dic.Clas_Suport
Imports Falcon_Dic.Clas_Structure_Table
Imports Falcon_Dic.Clas_Tipos_Colunas
Imports Falcon_Dic.Funcoes
Imports Falcon_Dic.FM_Menssagens
Imports Falcon_Cad.Funcoes
Imports ADODB
Imports Falcon_Sup.Clas_Ctrls_Generics
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Funcoes
Imports Falcon_Sup.Clas_UnderLine
Imports System.Math

Partial Public Class Frm_Cadastro_Conjunto_Medicao
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    'ATRIBUTOS
    '----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    'Atribuitos dedicados ao funcionamento dos criterios
    Private istr_Criterion_Owner As String = String.Empty   '= Recebe a propriedade que vem do chamador do form!

    'Atributos e propriedate do Form
    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True

    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        InitializeComponent()

        ' The backticks quote the identifier for MySQL, so later uses must strip them before
        ' passing a bare name.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is built from the bare table name, so a table name of `abc` gives
        ' `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name marks that no view exists, and later code then falls back to the
        ' table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' IIf with CStr turns a Nothing parameter into an empty string, so these fields never
            ' hold Nothing.
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            ' Only a positive Id is stored and sets up the toolbar for the criterion owner, and
            ' otherwise the id stays 0.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Field lookup runs on the UI thread because it reads and formats the form's controls.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Both calls use the view name without backticks when one exists, and the bare table name
        ' otherwise.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))), SS_All, "", False)
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, CStr(IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))))
        ' Groups the warehouse material id and description boxes into one array of controls.
        ICtrl_Warehouse_Fields_Control_Search = New Windows.Forms.Control() {Txt_Id_Material_Almox, Txt_Ds_Material_Almox}
    End Sub
End Class
