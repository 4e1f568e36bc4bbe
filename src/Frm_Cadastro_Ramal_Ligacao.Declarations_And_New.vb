Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Class Frm_Cadastro_Ramal_Ligacao

    Inherits System.Windows.Forms.Form

    Private ibln_ctrl_new As Boolean = False
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the record id passed in by the caller, or 0 when none was given.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True
    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' The parameters are optional; without them no id, owner criterion or coordinates are taken.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        'Obtem o nome da tabela e view que serão usadas no form
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        ' The view name is the table name with its backticks stripped, prefixed with "vw_" and
        ' quoted again, so a table name of `ramal_ligacao` gives `vw_ramal_ligacao`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' When no such view exists the name is cleared, and the field setup falls back to the
        ' table.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            icls_Parameters_Forms = Parameters_Forms

            ' Missing values become empty strings, so later string handling never receives
            ' Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            istr_Coordenada_xy = Parameters_Forms.Coodernada_xy

            ' The id and the owner-criterion toolbar rule are applied only for a positive id;
            ' otherwise idbl_Ctrl_Ids stays 0.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        'inicializa os controles para montar a tela
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Runs in the constructor, after the table and view names are
    ''' set.
    ''' </summary>
    Private Sub Initialize_Controls()

        'Inicializa Propriedades e Atribuições dos controles do form no formato Ucase

        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        ' Uses the same view-or-table choice as the call above; both must use the same source
        ' name.
        Clas_Objetos.Set_Format_Field_Decimal(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

End Class
