Partial Public Class Frm_Cadastro_Barramento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameters_Forms may be Nothing. The form then opens with no preset record and no owner
    ''' filter.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        Call MyBase.New


        '    esta chamada é exigida pelo Windows Form Designer.
        Call InitializeComponent()

        '    adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before "vw_" is prefixed. For example, a table name of
        ' "`barramento`" gives "`vw_barramento`".
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name marks that no view exists for this table, so code reading
        ' istr_View_Name must check for "".
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(Me.istr_View_Name, "") = False Then
            Me.istr_View_Name = ""

        End If

        '   Caso a classe não possua uma chamada, então instancia como null para ser tratada
        '   posteriormente.
        If Not IsNothing(Parameters_Forms) Then

            ' A missing exclude list or owner criterion is stored as "" rather than Nothing. IIf
            ' evaluates both arms, which is harmless here because neither arm has side effects.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List) = True, "", Parameters_Forms.Method_Exclude_Form_List)
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner) = True, "", Parameters_Forms.Criterion_Owner)

            '   Caso seja passado algum Id, então grava na variável de controle de instância do 
            '   formulário.
            If Parameters_Forms.Id > 0 Then

                '   Esta rotina controla qual é o critério aplicado no formulário de criação,
                '   este Id poderá ser utilizado para buscar algum valor no banco de dados, 
                '   conforme a regra estabelecida por parte do acionamento do formulário.
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                ' The owner criterion is applied to the toolbar only when a positive Id is passed.
                ' With an Id of zero or less, idbl_Ctrl_Ids and the toolbar keep their defaults.
                Call Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)

            End If

        End If

        ' Initialize_Controls runs before construction finishes, so its setup is done when Load
        ' calls Localizar.
        Initialize_Controls()

    End Sub

End Class
