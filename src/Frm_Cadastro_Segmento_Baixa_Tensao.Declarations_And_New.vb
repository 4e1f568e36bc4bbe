Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    Private ibln_ctrl_new As Boolean = False 'Controla se o registro em questão será ou não um novo registro
    Private istr_criterion_owner As String = String.Empty
    Private idbl_ctrl_ids As Double = 0
    Private ibln_control_search As Boolean = True
    Private istr_table_name As String = String.Empty
    Private istr_view_name As String = String.Empty

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        ' Essa chamada é necessária ao designer.
        Me.InitializeComponent()

        ' Adicione qualquer inicialização. 
        Me.ibln_control_search = False
        ' Table name is the normalized form name in backticks; the view name adds a "vw_" prefix,
        ' so a table `x` gives the view `vw_x`.
        Me.istr_table_name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        Me.istr_view_name = "`vw_" & Me.istr_table_name.Replace("`", "") & "`"
        ' An empty view name means the table is used instead; Initialize_Controls relies on this.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(Me.istr_view_name, "") Then
            Me.istr_view_name = String.Empty
        End If

        'Indica qual o registro que o sistema partirá.
        If Not IsNothing(Parameters_Forms) Then
            Me.icls_Parameters_Forms = Parameters_Forms
            ' A missing Criterion_Owner becomes an empty string, so istr_criterion_owner is never
            ' Nothing.
            Me.istr_criterion_owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id sets the starting record and ties the toolbar to the owner;
            ' otherwise idbl_ctrl_ids stays 0.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_ctrl_ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_criterion_owner)
            End If
        End If

        'Adiciona o projeto no titulo do formulário
        Me.Text += Get_Title_Project_In_Form(Me.icls_Parameters_Forms)

        ' Control lookup and decimal formatting run on the UI thread, so they finish before New
        ' returns and the form first shows.
        Me.Initialize_Controls()

        ' Search stays off while the constructor runs and is turned on here, after
        ' Initialize_Controls has finished.
        Me.ibln_control_search = True
    End Sub

    Private Sub Initialize_Controls()
        ' Backticks are stripped before use, and the view is preferred over the table when it
        ' exists.
        Me.ictrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_view_name.Trim.Length = 0, Me.istr_table_name.Replace("`", ""), Me.istr_view_name.Replace("`", "")), SS_All, "", False)
        Set_Format_Field_Decimal(Me, IIf(Me.istr_view_name.Trim.Length = 0, Me.istr_table_name.Replace("`", ""), Me.istr_view_name.Replace("`", "")))
    End Sub

End Class
