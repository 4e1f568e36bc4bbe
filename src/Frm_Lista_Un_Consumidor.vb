Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Rel
Imports Falcon_Sys

''' <summary>
''' Lists the consumer units of the owner's record. It needs an owner: Load closes it at once when
''' none is set, and it loads its data as it opens.
''' </summary>
Partial Public Class Frm_Lista_Un_Consumidor

    '***********************************************************************
    ' Formulário : Lista Unidade Consumidor
    '
    ' Comentário : Data de criação : 02/12/2008
    '***********************************************************************

    '*** Declaração de variáveis
    Dim idbl_id As Double = 0
    ''' <summary>
    ''' Set in Load from the form name, before the load is started, because the load, the wait
    ''' message and printing all depend on it.
    ''' </summary>
    Dim istr_table_name As String = String.Empty ' Nome da tabela do formulário
    Dim istr_criterio_owner As String = String.Empty
    ''' <summary>
    ''' Passed as is to the transfer form, so it is 0 unless the owner is the notable-point form.
    ''' </summary>
    Dim idbl_id_ponto_notavel As Double = 0

    Dim icls_Parameters_Forms As Call_Forms
    '***************************************************************************************************************************************************

    '###############################################################################################################################################
    ' Métodos e rotinas para os formulários herdados relacionados ao ponto notável
    '-------------------------------------------------------------------------- 
    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        '*** Validação das variáveis recebidas
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            ' The parent record id; any value of 0 or less disables loading.
            idbl_id = Parameters_Forms.Id
        End If
    End Sub
    '###############################################################################################################################################

    '###############################################################################################################################################
    '*** Método de inicialização do cadastro
    Private Sub Frm_Lista_Un_Consumidor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        '*** Carrega os dados quando for chamado pelo formulário pai

        '*** Obtem o nome da tabela
        istr_table_name = Normalize_Table_Name(Me.Name)

        '*** Valida o parametro
        If Not Me.Owner Is Nothing Then

            '*** Obtem o icone 
            Me.Icon = Me.Owner.Icon

            '*** Centraliza o formulário
            Center_Form_By_Owner(Me, Me.Owner)

            '*** Ajusta a posição vertical
            Me.Top = Me.Top + 100

            '*** Limpa o controle
            Dwg_Un_Consumidor.Columns.Clear()

            '*** Mostra o controle
            Me.Update()
            ' The form is made visible before the load runs so the grid and the progress bar are
            ' on screen while rows are fetched.
            Me.Visible = True

            '*** Carrega o cadastro
            Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

            '*** Obtem os criterios da fonte de dados
            istr_criterio_owner = Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name)

            '*** Valida se origem atraves do formulario ponto notavel
            If Me.Owner.Name = GetType(Frm_Cadastro_Ponto_Notavel).Name Then
                ' Only set when the owner is the notable-point form. From any other owner it stays
                ' 0, and Transferir receives 0. It is read after the load, which does not use it.
                idbl_id_ponto_notavel = Get_Value_Field_Id(Me.Owner)
            End If
        Else
            '*** Fecha o formulário
            Me.Close()
        End If

    End Sub
    '###############################################################################################################################################

    '###############################################################################################################################################
    '*** Método quando o fomulário é fechado
    Private Sub Frm_Lista_Un_Consumidor_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' Owner can be Nothing here when Load closed the form for lacking one.
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        ' The form is disposed as it closes, so it has to be created again to be shown again.
        Me.Dispose()

    End Sub
    '###############################################################################################################################################

    '###############################################################################################################################################
    '*** Método acionado quando o usuário clica no botão fechar
    Private Sub Tsp_Un_Consumidor_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsb_Fechar.Click
        Me.Close()
    End Sub
    '###############################################################################################################################################

    '###############################################################################################################################################
    '*** Método acionado quando o usuário clica no botão filtro
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsb_Qtd_Urbano.Click, Tsp_Un_Consumidor_Tsb_Qtd_Rural.Click, Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Media_Tensao.Click, Tsp_Un_Consumidor_Tsb_Qtd_Grupo_Baixa_Tensao.Click

        ' The four group buttons share this handler and filter the same grid and toolstrip.
        Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Un_Consumidor}, {Tsp_Un_Consumidor})

    End Sub
    '###############################################################################################################################################

    '###########################################################################################################################################
    ' Sequencia de métodos e rotinas do pedido.
    '-------------------------------------------------------------------------- 
    '*** Método utiliza para carregar o cadastro
    Private Sub Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Carregar.Click


        ' idbl_id stays 0 when the form was built without parameters, so both the first load and
        ' Carregar then leave the grid empty.
        If idbl_id > 0 Then

            ' The wait message uses the table's comment in lower case.
            Dim lfrm_aguarde As New Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(istr_table_name).ToLower & ",...")

            Try
                If Not lfrm_aguarde Is Nothing Then
                    lfrm_aguarde.Show(Me)
                End If

                '*** Carrega o controle de titulo 
                Load_Sub_Tables_DataGridView(istr_table_name, {Dwg_Un_Consumidor}, Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name), CO_Method_DataGriwView_Sub_Tables_Totalize, True, Sts_Barra_Progresso)

            Finally
                If Not lfrm_aguarde Is Nothing Then
                    lfrm_aguarde.Close()
                End If

                lfrm_aguarde = Nothing
            End Try

        End If

    End Sub
    '###########################################################################################################################################

    '###########################################################################################################################################
    ' Sequencia de métodos e rotinas do pedido.
    '-------------------------------------------------------------------------- 
    '*** Método utiliza para exportar o controle para o Excel
    Private Sub Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Exportar.Click
        Export_DataGridView(Dwg_Un_Consumidor)

    End Sub
    '###########################################################################################################################################

    '###########################################################################################################################################
    ' Sequencia de métodos e rotinas do pedido.
    '-------------------------------------------------------------------------- 
    '*** Método utiliza para imprimir o controle
    Private Sub Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Imprimir.Click

        ' The print listing is chosen by the table name taken from the form name.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name)

    End Sub
    '###########################################################################################################################################

    '###########################################################################################################################################
    ' Sequencia de métodos e rotinas do pedido.
    '-------------------------------------------------------------------------- 
    '*** Método utiliza para transferir a unidade consumidor
    Private Sub Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Consumidor_Tsddb_Opcao_Tsmi_Transferir.Click


        '*** Declaração de objetos
        Dim lfrm_busca_auxiliar As New Frm_Trf_Unc_Pnt("", idbl_id_ponto_notavel)

        '*** Exibe o formulário
        lfrm_busca_auxiliar.Show(Me)


    End Sub
    '###########################################################################################################################################

    '###########################################################################################################################################
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Un_Consumidor.CellDoubleClick
        '*** Efetua a rotina para exibir um item do cadastro selecionado no grid ***
        If Not e.RowIndex < 0 Then
            ' RowIndex is -1 on the column header, so header double-clicks open nothing.
            Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Me.Owner))
        End If
    End Sub
    '###########################################################################################################################################

    '###########################################################################################################################################
    ' Sequencia de métodos e rotinas do pedido.
    '-------------------------------------------------------------------------- 
    '*** Método utiliza para totalizar as quantidades e valores do controle
    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)

        ' Public, unlike the other handlers, so the totals in the toolstrip boxes can be refreshed
        ' from the grid passed in.
        Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Tsp_Un_Consumidor})

    End Sub
    '###########################################################################################################################################

End Class
