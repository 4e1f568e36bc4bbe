' Sets up the form: the constructor derives a quoted table name from the form's name, keeps a vw_
' view name only if that view exists, copies optional call parameters into fields, then loads
' field controls from the view or, failing that, the table.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports System.Windows.Forms
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Un_Regulador
    Inherits System.Windows.Forms.Form

    Dim ibln_ctrl_new As Boolean = False
    Dim istr_Criterion_Owner As String = String.Empty
    Dim idbl_Ctrl_Ids As Double = 0.00
    Dim ibln_control_search As Boolean = True
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    Dim istr_Table_Name As String = String.Empty, istr_View_Name As String = String.Empty

#Region "Inicialize Controls"

    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' For a normalized name abc this gives `abc`.
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped first, so `abc` becomes `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            ' Empty here makes Initialize_Controls fall back to the table.
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            icls_Parameters_Forms = Parameters_Forms
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), String.Empty, Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), String.Empty, Parameters_Forms.Criterion_Owner)

            ' A zero or negative Id leaves idbl_Ctrl_Ids at 0 and the toolbar untouched.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Field loading runs before the constructor returns, so ICtrl_Fields_Control_Search is set
        ' when Load runs.
        Me.Initialize_Controls()


    End Sub

    Private Sub Initialize_Controls()

        ' Field lookup uses unquoted names, while decimal formatting below takes the quoted table
        ' name.
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)

    End Sub


#End Region

End Class
