' Builds this form's setup: a backtick-quoted table name is derived from the form's Name, and a
' matching vw_ view is used when one exists. Caller-supplied parameters are applied, and search
' fields and decimal formats are then bound to the view or, failing that, the table.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Atributos
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Eq_Transformador
    Inherits System.Windows.Forms.Form

    '---[ Atributos Locais do Formulario ]--------------------------------------------------------------------------------
    Private ibln_ctrl_new As Boolean = False
    Private istr_criterion_owner As String = String.Empty
    Private ibln_control_search As Boolean = True
    Private istr_table_name As String = String.Empty
    Private istr_view_name As String = String.Empty
    '---[ Classes Locais do Formulario ]----------------------------------------------------------------------------------

    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        Me.InitializeComponent()

        ' Held False while the constructor runs and set back to True only after
        ' Initialize_Controls has finished.
        Me.ibln_control_search = False
        Me.istr_table_name = "`" + Normalize_Table_Name(Name.ToString) + "`"
        ' Backticks are stripped before prefixing, so a table name `abc` gives `vw_abc`.
        Me.istr_view_name = "`vw_" + istr_table_name.Replace("`", "") + "`"
        ' Clearing the view name makes the later field lookups fall back to the table.
        If Not Valid_Table_Exists(istr_view_name, "") Then
            Me.istr_view_name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then
            Me.icls_Parameters_Forms = Parameters_Forms
            ' A Nothing owner is stored as an empty string.
            Me.istr_criterion_owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is stored and triggers the owner-specific tool bar setup.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_ctrl_ids = Parameters_Forms.Id
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_criterion_owner)
            End If
        End If
        Me.Text += Get_Title_Project_In_Form(Me.icls_Parameters_Forms)
        ' Field setup runs on the UI thread and finishes before the constructor returns.
        Call Initialize_Controls()
        Me.ibln_control_search = True
    End Sub

    Private Sub Initialize_Controls()
        ' Uses the unquoted view name when one was found, otherwise the unquoted table name.
        Me.ictrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_view_name.Trim.Length = 0, Me.istr_table_name.Replace("`", ""), Me.istr_view_name.Replace("`", "")), SS_All, "", False)

        Call Set_Format_Field_Decimal(Me, IIf(Me.istr_view_name.Trim.Length = 0, Me.istr_table_name.Replace("`", ""), Me.istr_view_name.Replace("`", "")))
        Me.ictrl_Warehouse_Fields_Control_Search = {Me.Txt_Id_Material_Almox, Me.Txt_Ds_Material_Almox}
    End Sub

End Class
