Imports Falcon_Dic
Imports Falcon_Sup
Partial Public Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

    Private ibln_ctrl_new As Boolean = False
    Private istr_criterion_owner As String = String.Empty
    Private idbl_ctrl_ids As Double = 0
    Private ibln_control_search As Boolean = True
    Private istr_table_name As String = String.Empty
    Private istr_view_name As String = String.Empty


    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Chamada necessária para o designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        ibln_control_search = False

        istr_table_name = "`" + Mod_Head.Normalize_Table_Name(Me.Name) + "`"
        ' The backticks are removed before the prefix is added, so a table `abc` gives the view
        ' `vw_abc`.
        istr_view_name = "`vw_" + istr_table_name.Replace("`", "") + "`"

        ' An empty view name later means "use the table instead".
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_view_name, "") Then istr_view_name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            ' A missing owner becomes an empty string, so later calls never get Nothing.
            istr_criterion_owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' With an Id of zero or less, idbl_ctrl_ids stays 0 and the toolbar is not set up for
            ' the owner.
            If Parameters_Forms.Id > 0 Then
                idbl_ctrl_ids = Parameters_Forms.Id

                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)
            End If

        End If

        ' icls_Parameters_Forms is still Nothing here when no parameters were passed.
        Me.Text += Clas_Objetos.Get_Title_Project_In_Form(icls_Parameters_Forms)

        'Inicializando todos os campos de pesquisa, na thread da tela
        Initialize_Controls()

        ' This flag is set back after Initialize_Controls has finished, so the search fields are
        ' set when the constructor returns.
        ibln_control_search = True

    End Sub


    ''' <summary>
    ''' This runs on the UI thread from the constructor, so both control arrays are set before Load.
    ''' </summary>
    Private Sub Initialize_Controls()

        'Campos de pesquisa existentes
        ictrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_view_name.Trim.Length = 0, istr_table_name.Replace("`", ""), istr_view_name.Replace("`", "")), SS_All, "", False)

        'Formatar campos
        Clas_Objetos.Set_Format_Field_Decimal(Me, IIf(istr_view_name.Trim.Length = 0, istr_table_name.Replace("`", ""), istr_view_name.Replace("`", "")))

        'Campos de armazém
        ictrl_Warehouse_Fields_Control_Search = New Control() {
                                                                Txt_Id_Material_Almox, Txt_Ds_Material_Almox}

    End Sub

End Class
