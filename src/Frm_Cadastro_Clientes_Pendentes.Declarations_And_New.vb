' Partial form class that sets up the pending-customer screen. The constructor derives the
' backtick-quoted MySQL table and view names from the form's name and copies the caller's
' Call_Forms parameters into private fields. Initialize_Objects then fills the date range and the
' consumer-unit situation combo. The criterion strings and per-grid flag array are form-level
' state that these routines initialise.
#Region "<Imports>"


Imports Falcon_Sys.Clas_General
Imports Falcon_Sup.Clas_Secure_Password
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Extensions
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Columns_Data_Grid_View
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.Mod_Relatorios
Imports Falcon_Dic.Mod_Columns_Data_Grid_View.Clas_Columns_Properties
Imports Falcon_Sup.Mod_Extensions.FindFormExtensionMethods
Imports Falcon_Sup.Clas_Debug
Imports Falcon_Sys.Clas_Logon

#End Region

Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

#Region "<Emnd>"

    ' ------------------------------------------------------------------------------------------
    ' ------------------------------------------------------------------------------------------
    ' Está rotina foi criada para administrar os Clientes que Inicial, Alterações, Medidores 
    ' e Desativações.
    ' ------------------------------------------------------------------------------------------

#End Region

#Region "<Controls>"

#End Region

#Region "<Atributes>"

    ''' <summary>
    ''' Filled by the constructor from Call_Forms.Criterion_Owner, or empty when no parameters or a
    ''' null criterion are passed; it is also handed to the toolbar setup when a positive Id
    ''' arrives.
    ''' </summary>
    Private istr_Criterion_Owner As  _
        String = String.Empty

    ''' <summary>
    ''' Buscar dados em outro formulário via chamado
    ''' </summary>
    Private idbl_Ctrl_Ids As  _
        Double = 0.0

    Private ibln_control_search As  _
        Boolean = True

    ''' <summary>
    ''' Copied from Call_Forms.Method_Exclude_Form_List, with a null value turned into an empty
    ''' string.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As  _
        String = String.Empty

    Private istr_Table_Name As  _
        String = String.Empty

    Private istr_View_Name As  _
        String = String.Empty

    Private ibln_Control_Period As  _
        Boolean = True
#End Region

#Region "<Minhas Variáveis Publicas>"
    ''' <summary>
    ''' nome do metodo recebido
    ''' </summary>
    Private istr_name_method As  _
        String = String.Empty

    ''' <summary>
    ''' nome dos objetos datagridview
    ''' </summary>
    Private idwg_owner() As  _
        DataGridView = New DataGridView() {Dwg_Clientes_Pendentes,  _
                                           Dwg_Clientes_Medidores_Pendentes,  _
                                           Dwg_Clientes_Pendentes_Desativacao,  _
                                           Dwg_Clientes_Pendentes_Ligacao,  _
                                           Dwg_Clientes_Pendentes_Troca,  _
                                           Dwg_Clientes_Pendentes_Outros,  _
                                           Dwg_Clientes_Ramal_Pendentes}
    ''' <summary>
    ''' Sized from the grid array's upper bound, so it has one Boolean per listed grid (seven), each
    ''' starting False.
    ''' </summary>
    Private ibln_alter_display_index() As Boolean = _
        New Boolean(idwg_owner.GetUpperBound(0)) {}

#End Region

    Private istr_criterion_meterage As  _
        String = String.Empty

    Private istr_criterion_disables As  _
        String = String.Empty

    Private istr_criterion_pendings As  _
        String = String.Empty

    Private istr_criterion_new_connection As  _
        String = String.Empty

    Private istr_criterion_changes As  _
        String = String.Empty

    Private istr_criterion_others As  _
        String = String.Empty

    Private istr_criterion_call_extension As  _
        String = String.Empty

#Region "<Constructor>"

    ''' <summary>
    ''' Parameters_Forms is optional; when it is Nothing, every caller-derived field keeps its empty
    ''' or zero default.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        InitializeComponent()

        ' The normalised form name is wrapped in backticks, the MySQL identifier quote. If
        ' Normalize_Table_Name returned abc, the table becomes `abc`.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped before adding the prefix, so `abc` yields `vw_abc` rather
        ' than `vw_`abc``.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name marks that no matching view exists.
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List),  _
                                                "",  _
                                                Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner),  _
                                       "",  _
                                       Parameters_Forms.Criterion_Owner)

            ' Only a positive Id is stored and triggers toolbar setup. An Id of zero or less
            ' leaves idbl_Ctrl_Ids at 0.0.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

    End Sub

#End Region

#Region "<Method>"

    Private Sub Initialize_Objects()
        ' The flag is lowered while the pickers are changed in code and raised again once both
        ' dates are set.
        ibln_Control_Period = False
        ' The start date comes from the database server's clock, not the local machine.
        Dtp_Dt_Inicio.Value = Falcon_Sup.Clas_MySQL.Get_Date_Hour_MySQL

        Call Get_Period_Between_DateTimePicker(Dtp_Dt_Inicio, Dtp_Dt_Termino)

        ibln_Control_Period = True
        Dtp_Dt_Inicio.Select()
        ' Loads id as the key and descricao as the display text, unfiltered and ordered by
        ' descricao ascending, from the BD_Falcon connection.
        Load_Table_ComboBox_DDS(Cmb_Situacao_Un_Consumidor,  _
                                CO_Table_Situacao_Un_Consumidor,  _
                                "`id`",  _
                                "`descricao`",  _
                                "",  _
                                "`descricao`",  _
                                "ASC",  _
                                Falcon_Sup.Clas_Main.Integracao.BD_Falcon,  _
                                True)

    End Sub
#End Region


End Class
