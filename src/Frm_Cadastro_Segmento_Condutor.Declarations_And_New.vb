' Derives the form's quoted table name from its own name, switches to a companion vw_ view when
' the existence check passes, and copies optional caller parameters into fields.
' Initialize_Controls runs last because it reads the chosen view or table name.
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports System.Data.SqlClient
Imports System.ComponentModel.BackgroundWorker
Imports Falcon_Dic.Clas_Forms

Partial Public Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

#Region "Variaveis"


    Private istr_Criterion_Owner As String = String.Empty
    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    Private ibln_Self_Description As Boolean = False
    Private ibln_Self_Surname As Boolean = False

    Private iint_Self_Surname_Mod As Integer = 1 'Sintese (1 - Utiliza só a primeira palavra, 2 - Utiliza as duas primeiras palavras, etc)

#End Region

    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        InitializeComponent()

        ' The backticks stay in the field, and callers strip them with Replace when they need the
        ' bare name.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name tells Initialize_Controls to fall back to the table name.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is stored as an empty string.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' A zero or negative id leaves idbl_Ctrl_Ids at 0 and skips the toolbar criterion
            ' setup.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Runs on the UI thread before the form is shown, so the controls and field lists are ready
        ' when form events read them.
        Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' Uses the view when one was found, otherwise the table, with backticks removed in both
        ' cases.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        ' Each pair joins an id text box with its description text box.
        ICtrl_Warehouse_Phase_Fields_Control_Search = {Txt_Id_Material_Almox_Fase, Txt_Ds_Material_Almox_Fase}
        ICtrl_Warehouse_Neutral_Fields_Control_Search = {Txt_Id_Material_Almox_Neutro, Txt_Ds_Material_Almox_Neutro}

        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

End Class
