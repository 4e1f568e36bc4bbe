Imports System.Threading
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Features_Database
Imports Falcon_Dic.Mod_Fields
Imports Falcon_Dic.Mod_Records
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys.Mod_Fields_Validation
Imports Falcon_Sys.Mod_Validation
Imports Falcon_Rel.Relatorio
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

#Region "Variables and Objects..........................................................."

    'Variables---------------------------------------------------------------------------
    Private ibln_ctrl_new As Boolean = False
    ''' <summary>
    ''' This stays empty when no parameters are passed or Criterion_Owner is Nothing.
    ''' </summary>
    Private istr_criterion_owner As String = String.Empty

    ''' <summary>
    ''' This stays 0 unless the caller passes an Id greater than 0. Only then is the toolbar set up
    ''' with the owner criterion.
    ''' </summary>
    Private idbl_ctrl_ids As Double = 0
    ''' <summary>
    ''' This is False while the constructor runs.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' This is quoted with backticks here. The backticks are removed before it is passed to the
    ''' field helpers.
    ''' </summary>
    Private istr_table_name As String = String.Empty
    ''' <summary>
    ''' This is emptied when the view does not exist. Initialize_Controls relies on the empty value
    ''' to fall back to the table.
    ''' </summary>
    Private istr_view_name As String = String.Empty

    Private ibln_medium_voltage_neutral As Boolean = False

#End Region
#Region "Events Forms..................................................................."

    ''' <summary>
    ''' Parameters_Forms is optional. When it is Nothing the id stays 0, the owner criterion stays
    ''' empty, and the title helper receives Nothing.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Chamada necessária para o Windows Form Designer
        InitializeComponent()

        ' Add aqui quaisquer inicializações após a chamada InitializeComponent().
        ibln_control_search = False

        'Defines the Main Table Name
        istr_table_name = "`" & Normalize_Table_Name(Name.ToString) & "`"
        'Giving name to View
        istr_view_name = "`vw_" & istr_table_name.Replace("`", "") & "`"

        'Checking the Existence of View
        If Not Valid_Table_Exists(istr_view_name, "") Then istr_view_name = String.Empty

        'Assingning Parameters Form
        If Not IsNothing(Parameters_Forms) Then

            'Refferencing Parameters Form
            icls_Parameters_Forms = Parameters_Forms

            'Define the Owner Criterion if the Value Has Informed 
            istr_criterion_owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Setting data
            If (Parameters_Forms.Id > 0) Then

                'Setting id 
                idbl_ctrl_ids = Parameters_Forms.Id

                'Updating Toolbars
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)

            End If

        End If

        'Defines the text of the Form
        Text += Get_Title_Project_In_Form(icls_Parameters_Forms)

        'Initializing the controls
        ' This runs on the UI thread and finishes before New returns, so the search fields and
        ' decimal formats are set up before the form can show.
        Call Initialize_Controls()

        ' This is set back to True after Initialize_Controls finishes, so the search fields are
        ' ready by then.
        ibln_control_search = True

    End Sub

#End Region
#Region "Methods......................................................................."

    Private Sub Initialize_Controls()

        ' The view is used when it exists, otherwise the table, with backticks removed in both
        ' cases. For example "`abc`" becomes "abc", or "vw_abc" when that view exists.
        ictrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_view_name.Trim.Length = 0, istr_table_name.Replace("`", ""), istr_view_name.Replace("`", "")), SS_All, "", False)

        'Defines the appearance structure of the decimal fields.
        Set_Format_Field_Decimal(Me, IIf(istr_view_name.Trim.Length = 0, istr_table_name.Replace("`", ""), istr_view_name.Replace("`", "")))

    End Sub

#End Region

End Class
