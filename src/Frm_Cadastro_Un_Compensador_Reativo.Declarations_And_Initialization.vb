' Backs a Windows Forms registration form whose database table name comes from the form's own
' name, with a matching "vw_" view used when it exists. The constructor reads the optional call
' parameters and resolves the table and view names, then binds the on-screen fields. Load then
' applies the owner's icon and position, sets up the toolbar or locks the Id box, and loads the
' record whose id was passed. On closing, the form reverts pending changes and can call back into
' its owner by method name.
Imports System.Math

Partial Public Class Frm_Cadastro_Un_Compensador_Reativo
    Inherits System.Windows.Forms.Form

#Region "Atributes"
    Private ibln_ctrl_new As Boolean = False
    ''' <summary>
    ''' Empty means the form opened without an owner criterion. Load then applies the default
    ''' registration toolbar rule; otherwise it disables Txt_Id.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id of the record to show when the form loads; 0 means no record is loaded.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls, passing this form. Empty skips
    ''' the call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Holds the backtick-quoted table name, set in the constructor before any control setup reads
    ''' it.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted view name, or empty when no such view exists, so field binding falls back to
    ''' the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
#End Region

#Region "Form Events"
    ''' <summary>
    ''' Parameters_Forms may be Nothing, in which case all caller-driven fields keep their defaults
    ''' and the form opens with no record.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        'Nome da Tabela e View Relacionada
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The view name is built from the table name with its backticks stripped. For example,
        ' "`abc`" becomes "`vw_abc`".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' Clearing the name here is what makes Initialize_Controls bind to the table instead of a
        ' missing view.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        'Chamo do Controle de Busca
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            ' Null strings from the caller become "", so later Trim calls on these fields cannot
            ' meet Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' The id and the owner-criterion toolbar rule are applied only for a positive id. A
            ' criterion passed with id 0 still locks Txt_Id in Load but does not reach this
            ' toolbar call.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Formata Campos
        ' Control setup runs before the constructor returns, so ICtrl_Fields_Control_Search is set
        ' when Load runs.
        Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Binds the form's controls to the view's fields when a view was found, else to the table's
    ''' fields, then applies decimal formatting. It depends on istr_Table_Name and istr_View_Name
    ''' already being set.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Carrega os Controles do Formulário
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        'Formatação do Campos Numéricos
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' For each lookup box, fetches its related sub-table field data and fills in that box's
    ''' default value. It then reapplies decimal formatting, because the filled values can include
    ''' numeric fields.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Grupo_Tensao,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Grupo_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Compensador_Reativo,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Compensador_Reativo.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Unidade,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Unidade.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Unidade_Seccionador,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Unidade_Seccionador.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Situacao_Un_Compensador_Reativo,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Situacao_Un_Compensador_Reativo.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Controle,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Controle.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Un_Transformador,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Un_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Classe_Tensao,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Classe_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Potencia_Reativa,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Potencia_Reativa.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Tensao,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Tensao.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Fase_Conexao,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Fase_Conexao.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Ligacao_Compensador_Reativo.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Distribuidora,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Distribuidora.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Conjunto_Eletrico,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Conjunto_Eletrico.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Subestacao,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Alimentador,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Proprietario,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Proprietario.Name, True, "", True, True, False, False, ""), Nothing, "")

        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Regiao,
                                    Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Formatação do Campos Numéricos
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' The order matters: placement and toolbar or Id rules are set before Localizar loads the
    ''' requested record.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Compensador_Reativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            ' Centring on the owner, plus a 30-pixel downward shift, happens only when the owner's
            ' name contains the list-form prefix. Other owners leave the form at its default
            ' position.
            If Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        If istr_Criterion_Owner.Trim.Length = 0 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If
        ' With id 0 the form opens blank. Any positive id is passed to Localizar with the broad
        ' navigation mode.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' Bringing the owner to the front returns focus to the calling form. Dispose then releases
    ''' this form's resources.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Compensador_Reativo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Un_Compensador_Reativo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Pending changes are reverted on every close attempt, whether or not the callback below
        ' runs.
        Falcon_Dic.Clas_Objetos.MethodRevertAll()

        ' CallByName binds late, so a name that does not match a public method on the owner,
        ' taking this form as its argument, fails only at run time, during closing.
        If Owner IsNot Nothing AndAlso Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
    End Sub
#End Region
End Class
