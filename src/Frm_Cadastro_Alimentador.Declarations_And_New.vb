#Region "IMPORTS"
Imports Falcon_Dic
Imports Falcon_Sup

#End Region

#Region "PROCEDIMENTO_MODULAR"
Partial Public Class Frm_Cadastro_Alimentador
    Inherits System.Windows.Forms.Form

#Region "DECLARACOES"
    'Objetivos: Mantém a sintaxe clara e coerente
    'Implementação: Declarar todas as váriaveis e propriedades utilizadas nesta rotina
    Private istr_Criterion_Owner As String = String.Empty 'Determina o criterio_Onwer para as SQL's

    ''' <summary>
    ''' 0 means no record key was passed in.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0  'Controle qdo existir a chave abre o form apontando isto
    Private ibln_control_search As Boolean = True ' Controle para pesquisa de valores já carregados
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
#End Region

#Region "METODOS_OVERRIDE"

#End Region

#Region "PROCEDIMENTOS_INICIALIZAR"
    ''' <summary>
    ''' The table name comes from the form name and is wrapped in backticks for SQL.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Coloque qualquer inicialização após a chamada InitializeComponent().
        'Captura o nome da tabela
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"

        'Verifica se exite view do form, caso exista assume cmo default no lugar da tabela do form
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' The view name is built as vw_ plus the bare table name, so table `x` gives `vw_x`. It is
        ' blanked when that view is missing, which makes Initialize_Controls fall back to the
        ' table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' With no parameters, the owner criterion and the exclusion list stay empty.
        If (Not IsNothing(Parameters_Forms)) Then
            'Controle de exclusão de métodos da classe de manipulação
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Sobrepões o critério de pesquisa do form determinado pelo form de origem
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is kept. Zero or negative leaves idbl_Ctrl_Ids at 0 and skips the
            ' toolbar criterion setup.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Carrega as outras coisas no form na thread da interface
        Call Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()

        ' The view name wins when one exists; otherwise the table name is used. Backticks are
        ' stripped either way, so `vw_x` is passed as vw_x.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)


        ' Decimal formats always come from the table, even when a view was found.
        Call Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

#End Region


End Class
#End Region
