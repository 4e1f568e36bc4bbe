' Sets up a form's data source and caller context. The constructor builds a backtick-quoted table
' name from the form name and prefers a matching `vw_` view when it exists. It then copies caller
' parameters and calls Initialize_Controls, which binds fields to whichever source was chosen,
' before extending the title.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys

Partial Public Class Frm_Cadastro_Eq_Compensador_Reativo
    Inherits System.Windows.Forms.Form

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        istr_Table_Name = "`" + Mod_Head.Normalize_Table_Name(Me.Name) + "`"
        ' Backticks are stripped before prefixing, so "`abc`" becomes "`vw_abc`" rather than
        ' "`vw_`abc``".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not (Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "")) Then
            ' An empty view name is the signal for Initialize_Controls to fall back to the table.
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            ' Null lists and owners become empty strings so later string use does not meet
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "",
                Parameters_Forms.Criterion_Owner)

            idbl_Id_Project = Parameters_Forms.Id_Project
            idbl_Id_Tipo_Prj_Movto_Item = Parameters_Forms.Id_Tipo_Prj_Movto_Item
            idbl_Id_Ordem = Parameters_Forms.Id_Ordem

            ' Only a positive Id selects a record and applies the owner criterion to the toolbar.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The controls are initialized on the UI thread before the constructor continues.
        Me.Initialize_Controls()

        If (idbl_Id_Project > 0) Then
            Me.Text = Me.Text & " ( Projeto ID: " & idbl_Id_Project & " Ordem: " & idbl_Id_Ordem & " - " & Mod_Hand.Get_Value_Field_Table("`sigla`", Clas_Objetos.CO_Table_Tipo_Prj_Movto_Item, "`id` = " & idbl_Id_Tipo_Prj_Movto_Item, "", "", False, False) & " ) "
        End If
    End Sub

    Private Sub Initialize_Controls()
        ' Both calls use the unquoted view name when one was found, otherwise the unquoted table
        ' name.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        Clas_Objetos.Set_Format_Field_Decimal(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))

        ICtrl_Warehouse_Fields_Control_Search = {
                                            Txt_Id_Material_Almox, Txt_Ds_Material_Almox
                                        }
    End Sub

End Class
