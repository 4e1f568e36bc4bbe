Imports Falcon_Dic
Imports Falcon_Sup

'// Constructor of the manufacturer window, as on its sibling registration windows: the table comes
'// from the form name, the caller may pass the record to open and its owner criterion.
Partial Public Class Frm_Cadastro_Fabricante

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        InitializeComponent()

        ibln_control_search = True
        istr_Criterion_Owner = String.Empty
        istr_Method_Exclude_Form_List = String.Empty
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), String.Empty, Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), String.Empty, Parameters_Forms.Criterion_Owner)
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        '// the fields of the table are read before the form loads
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

End Class
