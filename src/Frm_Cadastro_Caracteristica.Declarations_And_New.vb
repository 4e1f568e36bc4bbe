Partial Public Class Frm_Cadastro_Caracteristica
    Inherits System.Windows.Forms.Form

    '''''---------------------------------------------------------------------------------------------
    '> Declarações
    '''''---------------------------------------------------------------------------------------------
#Region "Declarações"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Declaração Objeto local
    '''''---------------------------------------------------------------------------------------------
#Region "Declaração Objeto local"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Variáveis
    '''''---------------------------------------------------------------------------------------------
#Region "Variáveis"
    Private istr_Criterion_Owner As String = String.Empty ':< 
    ''' <summary>
    ''' Zero means no record id was received from the caller.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0 ':< Codigo sequencia 
    Private ibln_control_search As Boolean = True ':> Controle Pesquisa  
    ''' <summary>
    ''' Empty when the caller passes no parameters or passes a Nothing list.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty ':> Filtro para não trazer dados do list 
    Private istr_Table_Name As String = String.Empty ':< Nome da Tabela principal formulario
    Private istr_View_Name As String = String.Empty ':< Nome da VIEW
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Objetos
    '''''---------------------------------------------------------------------------------------------
#Region "Objetos"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Propriedades 
    '''''---------------------------------------------------------------------------------------------
#Region "Propriedades"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Delegates
    '''''---------------------------------------------------------------------------------------------
#Region "Delegates"

#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Eventos 
    '''''---------------------------------------------------------------------------------------------
#Region "Eventos"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Construtores
    '''''---------------------------------------------------------------------------------------------
#Region "Construtores"

    ''' <summary> Construtores da Classe (New) 
    ''' ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`" 'Alteração 11/12/2017

        '> Recebe a view referende a tabela principal 
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' When no matching view exists, the view name is cleared rather than kept.
        ' Initialize_Controls treats an empty view name as a signal to fall back to the table
        ' name, so this check must stay before Initialize_Controls is called.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then

            '> Limpa o nome da view
            istr_View_Name = String.Empty

        End If

        ' Parameters are optional. Without them, the exclude list and criterion owner stay empty
        ' and no toolbar rule is applied. A Nothing member on a supplied object is also stored as
        ' an empty string, so neither field is ever Nothing.
        If Not IsNothing(Parameters_Forms) Then

            '> Lista de Formuláros Permitos o Acesso
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            '> Rotuno para Verificar o criterion 
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Toolbar rules from the criterion owner are applied only when an existing record id
            ' above zero is passed. With an id of zero or less, the toolbar keeps its designer
            ' state and idbl_Ctrl_Ids stays 0.
            If Parameters_Forms.Id > 0 Then
                '> Recebe o valor do cadastro
                idbl_Ctrl_Ids = Parameters_Forms.Id

                '> Habilita as opções menu do bar tools
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Initialize_Controls runs as the last step of the constructor, so both search-control
        ' arrays are filled before the form's first events fire.
        Initialize_Controls()

    End Sub

#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Destrutores
    '''''---------------------------------------------------------------------------------------------
#Region "Destrutores"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Metodos Públicos
    '''''---------------------------------------------------------------------------------------------
#Region "Metodos Públicos"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Métodos Protegidos
    '''''---------------------------------------------------------------------------------------------
#Region "Métodos Protegidos"
#End Region
    '''''---------------------------------------------------------------------------------------------
    '> Métodos Privados
    '''''---------------------------------------------------------------------------------------------
#Region "Métodos Privados"

    ''' <summary>
    ''' Inicializador da Criterio de Campos Restrito do Formulário
    ''' </summary>
    Private Sub Initialize_Controls()

        ' The view is used when one exists, otherwise the table, with backticks removed in both
        ' cases. For example, if the normalized name is abc, the table is "`abc`", the view is
        ' "`vw_abc`", and this call receives "vw_abc" or "abc".
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        '> Define formato campo decimal
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)

        '> Registros de almoxarifados disponiveis
        ICtrl_Warehouse_Fields_Control_Search = {Me.Txt_Id_Material_Almox, Me.Txt_Ds_Material_Almox}

    End Sub

    ''' <summary>
    ''' Configura os campos do formulário para os valores padrões
    ''' </summary>
    Private Sub Initialize_Value_Default()

        '> Preenchimentos de campos com valores padroes 
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Estrutura_Tipo, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Estrutura_Tipo.Name, True, "", True, True, False, False, ""), Nothing, "")
        ' Each lookup field is filled with identical arguments, with only the target control
        ' changing. A new lookup field should follow the same call.
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Estrutura_Material, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Estrutura_Material.Name, True, "", True, True, False, False, ""), Nothing, "")
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Estrutura_Altura, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Estrutura_Altura.Name, True, "", True, True, False, False, ""), Nothing, "")
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Estrutura_Esforco, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Estrutura_Esforco.Name, True, "", True, True, False, False, ""), Nothing, "")

    End Sub

#End Region


End Class
