''' <summary>
''' This read-only screen lists what depends on one disconnecting switch installation. Nothing is
''' loaded when the form opens. Each tab fills its grid only when its own Carrega button is pressed.
''' </summary>
Partial Public Class Frm_Flx_Uns_All

#Region "Declaração de Variavel"

    '================================================================================================================================================
    '= Declaração de variaveis que devem ser acessadas em todo o Formulário devem ser declaradas nessa região.
    '=========================================================================================================

    ' String que serve como referência de qual tela que a classe irá buscar as informações.
    Private istr_criterion_owner As String = String.Empty

    ' dados trabalhados para busca das unidades consumidoras
    Private ibln_control_search As Boolean = True

    ' Classe de parametro de chamada de formulário que será utilizado para atribuição dos valores de parametros entre os formulários
    Private icls_Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing

#End Region

#Region "Rotina de Construtor"

    '================================================================================================================================================
    '= Essa região é reservada para a rotina construtora que possui os parâmetros de recebimento com duas opções distintas:
    '= Opção 1: Passada somente dados pertinente ao próprio formulário, contendo somente a referência do formulário pai (Forms Owner), parâmetros
    '=          das propriedades que executam alguma ação e comportamentos intrínsecos do formulário.
    '= Opção 2: Passada parâmetros pertinentes somente ao Owner, parametros que serão utilizados somente entre os formulários (Datas, IDs, Descrições,
    '=          Roteamentos, etc.), contendo somente a referência de quem chamou e faz a junção com a opção 1.
    '================================================================================================================================================
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é requerida pelo designer.
        InitializeComponent()

        ' Adiciona qualquer inicialização após a chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then icls_Parameters_Forms = Parameters_Forms
    End Sub

#End Region

#Region "Eventos da Tela"

    '================================================================================================================================================
    '= . : Front End : . = Evento ao Iniciar o Formulário
    '= Início da rotina : Frm_Flx_Uns_All_Load
    '=     __________________________________________________________________________________________________________________________________
    '=    + Descrição: Evento que inicia preparações e validações para execução do formulário
    '================================================================================================================================================
    Private Sub Frm_Flx_Uns_All_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' resgata icone do programa
        If Not IsNothing(Owner) Then Icon = Owner.Icon

        ' assume parâmetros
        If Not IsNothing(icls_Parameters_Forms) Then
            ' Without parameters the three boxes keep their designer values. Every search then
            ' runs against id 0.
            With icls_Parameters_Forms
                ' The three search methods read this box back with CDbl, so it must only ever hold
                ' the numeric id written here.
                Txt_Id_Un_Seccionador.Text = CStr(.Id_Un_Disconnector)

                ' mantem inscrição consumidora para informar ao formulário
                Txt_In_Un_Seccionador.Text = .In_Un_Disconnector
                ' This is only for display; none of the searches read the description or the
                ' installation text.
                Txt_Ds_Un_Seccionador.Text = .Ds_Un_Disconnector
            End With
        End If
    End Sub

    '================================================================================================================================================
    '= Final da Rotina
    '=================
    '================================================================================================================================================


    '================================================================================================================================================
    '= . : Botão Carrega : . = Carrega as informações dependentes em DataGridView
    '= Início da rotina : Tsp_Un_Consumidor_Tsb_Carrega_Click
    '=     __________________________________________________________________________________________________________________________________
    '=    + Descrição: Chama o procedimento de pesquisa da aba correspondente
    '================================================================================================================================================
    Private Sub Tsp_Un_Consumidor_Tsb_Carrega_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsb_Carrega.Click
        ' The search runs synchronously on the UI thread between Show and Close, so the wait
        ' window stays up exactly while the grid is filled. Passing Me as owner keeps it in front
        ' of this form.
        Dim lfrm_Cont As New Falcon_Sup.Frm_Aguarde("Aguarde, Carregando consumidores...")
        lfrm_Cont.Show(Me)

        ' The progress is reported through Sts_Status_Bars, which the search passes to the loader.
        ' The wait window itself shows only the fixed message.
        Call Search_Unity_Consumer()

        ' fecha form de progresso
        lfrm_Cont.Close()
    End Sub

    ''' <summary>
    ''' This uses the same wait window pattern as the consumer tab, with the transformer search.
    ''' </summary>
    Private Sub Tsp_Un_Transformador_Tsb_Carrega_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Un_Transformador_Tsb_Carrega.Click
        Dim lfrm_Cont As New Falcon_Sup.Frm_Aguarde("Aguarde, Carregando instalação transformadora...")
        lfrm_Cont.Show(Me)

        Call Search_Unity_Transformer()

        ' fecha form de progresso
        lfrm_Cont.Close()
    End Sub

    ''' <summary>
    ''' This uses the same wait window pattern as the consumer tab, with the disconnecting switch
    ''' search.
    ''' </summary>
    Private Sub Tsp_Un_Seccionador_Tsb_Carrega_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Un_Seccionador_Tsb_Carrega.Click
        Dim lfrm_Cont As New Falcon_Sup.Frm_Aguarde("Aguarde, Carregando instalação seccionadora...")
        lfrm_Cont.Show(Me)

        Call Search_Unity_Disconnector()

        ' fecha form de progresso
        lfrm_Cont.Close()
    End Sub

    ''' <summary>
    ''' This exports the grid as it stands now. Grids are filled only by the Carrega buttons, and
    ''' nothing reloads before exporting.
    ''' </summary>
    Private Sub Tsp_Un_Consumidor_Tsb_Exporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsb_Exporta.Click
        Falcon_Dic.Mod_DataGrid.Export_DataGridView(Dwg_Un_Consumidor)
    End Sub

    ''' <summary>
    ''' This has the same rule as the consumer export: it exports the current transformer grid
    ''' contents with no reload.
    ''' </summary>
    Private Sub Tsp_Un_Transformador_Tsb_Exporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Transformador_Tsb_Exporta.Click
        Falcon_Dic.Mod_DataGrid.Export_DataGridView(Dwg_Un_Transformador)
    End Sub

    ''' <summary>
    ''' This has the same rule as the consumer export: it exports the current disconnecting switch
    ''' grid contents with no reload.
    ''' </summary>
    Private Sub Tsp_Un_Seccionador_Tsb_Exporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Seccionador_Tsb_Exporta.Click
        Falcon_Dic.Mod_DataGrid.Export_DataGridView(Dwg_Un_Seccionador)
    End Sub

    ''' <summary>
    ''' The three Imprime buttons print through the listing print the rows their tab's search reads:
    ''' the grid's table with the grid's criterion, and only active rows, as the grid shows them.
    ''' </summary>
    Private Sub Tsp_Un_Consumidor_Tsb_Imprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsb_Imprime.Click
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Sup.Mod_Head.Normalize_Table_Name(Dwg_Un_Consumidor.Name), Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Un_Consumer_Situation_Position_Turn_On() & " AND " &
                                                                                                                 Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All(CDbl(Txt_Id_Un_Seccionador.Text), True) & " AND `ativo` = 1")
    End Sub

    Private Sub Tsp_Un_Transformador_Tsb_Imprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Transformador_Tsb_Imprime.Click
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Sup.Mod_Head.Normalize_Table_Name(Dwg_Un_Transformador.Name), Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Unity_Transformer_Turn_On() & " AND " &
                                                                                                                 Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All(CDbl(Txt_Id_Un_Seccionador.Text), True) & " AND `ativo` = 1")
    End Sub

    Private Sub Tsp_Un_Seccionador_Tsb_Imprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Seccionador_Tsb_Imprime.Click
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, Falcon_Sup.Mod_Head.Normalize_Table_Name(Dwg_Un_Seccionador.Name), Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Unity_Diconnector_Turn_On() & " AND " &
                                                                                                                 Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All(CDbl(Txt_Id_Un_Seccionador.Text), False) & " AND " &
                                                                                                                 Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All_Not_Father(CDbl(Txt_Id_Un_Seccionador.Text), False) & " AND `ativo` = 1")
    End Sub

#End Region

#Region "Métodos e Funções"

    '================================================================================================================================================
    '= . : Função de Pesquisa das Unidade do Consumidor : .
    '= Início da rotina : Search_Unity_Consumer
    '=     __________________________________________________________________________________________________________________________________
    '=    + Descrição: Executa a pesquisa das informações para o preenchimento
    '================================================================================================================================================
    Private Sub Search_Unity_Consumer()
        ' The table name is derived from the grid's Name, so renaming Dwg_Un_Consumidor in the
        ' designer changes the table that is read. The id is parsed back from the read-only box.
        ' It holds "0" unless Load received parameters, and CDbl raises an error on text that is
        ' not numeric.
        Dim lstr_Table_Name As String = Falcon_Sup.Mod_Head.Normalize_Table_Name(Dwg_Un_Consumidor.Name)

        ' Abre conexão com banco de dados
        Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(lstr_Table_Name, New DataGridView() {Dwg_Un_Consumidor}, Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Un_Consumer_Situation_Position_Turn_On() & " AND " &
                                                                                                          Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All(CDbl(Txt_Id_Un_Seccionador.Text), True), "", True, Sts_Status_Bars, "", False, -1, False)
    End Sub

    '================================================================================================================================================
    '= . : Função de Pesquisa das Instalação Transformadora. : .
    '= Início da rotina : Search_Unity_Transformer
    '=     __________________________________________________________________________________________________________________________________
    '=    + Descrição: Executa a pesquisa das informações para o preenchimento
    '================================================================================================================================================
    Private Sub Search_Unity_Transformer()
        ' This follows the consumer search with the transformer criterion. Each criterion function
        ' must return a complete condition, because the only thing placed between them is " AND ".
        Dim lstr_Table_Name As String = Falcon_Sup.Mod_Head.Normalize_Table_Name(Dwg_Un_Transformador.Name)

        ' Abre conexão com banco de dados
        Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(lstr_Table_Name, New DataGridView() {Dwg_Un_Transformador}, Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Unity_Transformer_Turn_On() & " AND " &
                                                                                                             Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All(CDbl(Txt_Id_Un_Seccionador.Text), True), "", True, Sts_Status_Bars, "", False, -1, False)
    End Sub

    '================================================================================================================================================
    '= . : Função de Pesquisa das Instalação Seccionadora : .
    '= Início da rotina : Search_Unity_Disconnector
    '=     __________________________________________________________________________________________________________________________________
    '=    + Descrição: Executa a pesquisa das informações para o preenchimento
    '================================================================================================================================================
    Private Sub Search_Unity_Disconnector()
        ' Unlike the other two tabs, this one passes False to Get_Criterion_Flx_Uns_All and adds
        ' the Get_Criterion_Flx_Uns_All_Not_Father condition. All three fragments are joined with
        ' AND, so a row must satisfy every one of them.
        Dim lstr_Table_Name As String = Falcon_Sup.Mod_Head.Normalize_Table_Name(Dwg_Un_Seccionador.Name)

        ' Abre conexão com banco de dados
        Falcon_Dic.Mod_DataGrid.Load_Sub_Tables_DataGridView(lstr_Table_Name, New DataGridView() {Dwg_Un_Seccionador}, Falcon_Dic.Mod_Business_Rules.Get_Criterion_Plot_Unity_Diconnector_Turn_On() & " AND " &
                                                                                                           Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All(CDbl(Txt_Id_Un_Seccionador.Text), False) & " AND " &
                                                                                                           Falcon_Dic.Mod_Business_Rules.Get_Criterion_Flx_Uns_All_Not_Father(CDbl(Txt_Id_Un_Seccionador.Text), False), "", True, Sts_Status_Bars, "", False, -1, False)
    End Sub

    '================================================================================================================================================
    '= Final da Rotina
    '=================
    '================================================================================================================================================


#End Region
End Class
