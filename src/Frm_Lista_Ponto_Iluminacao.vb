' Lists the lighting points tied to one record in a grid and offers loading, filtering, export,
' printing and transfer from a toolstrip. The constructor takes the record id from the optional
' call parameters, and the Load handler works only when the form has an owner, taking the owner's
' icon and position. Load derives the table name from the form name and then runs the load menu
' item, so every grid fill goes through the same click handler. The owner is read again whenever a
' criterion is needed, and the owner's id is kept for the transfer form.
Imports System.Windows.Forms

Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic
Imports Falcon_Rel

Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Imports Falcon_Sys

Partial Public Class Frm_Lista_Ponto_Iluminacao
    '==================================================================================================================
    ' Variaveis da Class
    '==================================================================================================================
    Private idbl_id As Double = 0
    ''' <summary>
    ''' Table name derived from the form's own name in Load; the load, print and wait-message calls
    ''' all use it, so it must be set before the load menu item is clicked.
    ''' </summary>
    Private istr_table_name As String = String.Empty
    ''' <summary>
    ''' Criterion computed from the owner and table at the end of Load, after the first grid load
    ''' has already run.
    ''' </summary>
    Private istr_criterio_owner As String = String.Empty
    ''' <summary>
    ''' Stays 0 unless the owner is a Frm_Cadastro_Ponto_Notavel form, and it is set only after the
    ''' first load, so the transfer form gets 0 for any other owner.
    ''' </summary>
    Private idbl_id_ponto_notavel As Double = 0

    ''' <summary>
    ''' Parameters kept as passed; Nothing when the form is built without them.
    ''' </summary>
    Private icls_Parameters_Forms As Clas_Forms.Call_Forms = Nothing

    '==================================================================================================================
    ' Construtores da Rotina
    '==================================================================================================================
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        '-------------------------------------------------------------------------------------------------------------
        ' Chamada obrigatório no Designer
        '-------------------------------------------------------------------------------------------------------------
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            ' Without parameters idbl_id stays 0, and the load handler then does nothing.
            idbl_id = Parameters_Forms.Id

        End If

    End Sub

    '==================================================================================================================
    ' Eventos da Rotina
    '==================================================================================================================
    Private Sub Frm_Lista_Ponto_Iluminacao_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        '-------------------------------------------------------------------------------------------------------------
        ' Identifica a tabela que informações para construir a estrutura de apresentação do cadastro
        '-------------------------------------------------------------------------------------------------------------
        istr_table_name = Normalize_Table_Name(Me.Name)

        '-------------------------------------------------------------------------------------------------------------
        ' Verifica e preparar a estrutura se for válido!
        '-------------------------------------------------------------------------------------------------------------
        If Not Owner Is Nothing Then

            '----------------------------------------------------------------------------------------------------------
            ' Define o ícone do formulário
            '----------------------------------------------------------------------------------------------------------
            Me.Icon = Owner.Icon

            '----------------------------------------------------------------------------------------------------------
            ' Centraliza o formulário com o cadastro 
            '----------------------------------------------------------------------------------------------------------
            Center_Form_By_Owner(Me, Owner)
            ' Moves the form 100 pixels below the centred position, e.g. a centred Top of 200
            ' becomes 300.
            Me.Top = Me.Top + 100

            '----------------------------------------------------------------------------------------------------------
            ' Identifica os dados do respectivo formulário
            '----------------------------------------------------------------------------------------------------------
            Dwg_Ponto_Iluminacao.Columns.Clear()

            '------------------------------------------------------------------------------------------------------
            ' Exibe o formulário
            '------------------------------------------------------------------------------------------------------
            Me.Update()
            ' Updating and showing the form before the load lets it paint before the grid is
            ' filled.
            Me.Visible = True

            '----------------------------------------------------------------------------------------------------------
            ' Carrega os dados do formulário
            '----------------------------------------------------------------------------------------------------------
            Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Carregar.PerformClick()
            ' Computed after the load click, so the load handler cannot rely on this field and
            ' builds its own criterion.
            istr_criterio_owner = Get_Criterion_Sub_Table_Dependecy(Owner, istr_table_name)

            '----------------------------------------------------------------------------------------------------------
            ' Identificar o Id do Owner
            '----------------------------------------------------------------------------------------------------------
            If Owner.Name = GetType(Frm_Cadastro_Ponto_Notavel).Name Then
                ' Only this owner type supplies an id for the transfer form.
                idbl_id_ponto_notavel = Get_Value_Field_Id(Owner)

            End If

        Else
            ' With no owner there is no icon, position or criterion to take, so the form closes
            ' from Load.
            Me.Close()

        End If

    End Sub


    Private Sub Frm_Lista_Ponto_Iluminacao_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '-------------------------------------------------------------------------------------------------------------
        ' Ativar Formulário anterior
        '-------------------------------------------------------------------------------------------------------------
        If Not Owner Is Nothing Then
            ' Returns focus to the form that opened this list.
            Owner.BringToFront()

        End If

        ' Disposes the form as soon as it closes, so an instance cannot be shown again after
        ' closing.
        Me.Dispose()

    End Sub

    '==================================================================================================================
    ' Controles da Rotina - Ação dos Botões
    '==================================================================================================================
    Private Sub Tsp_Ponto_Iluminacao_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Ponto_Iluminacao_Tsb_Fechar.Click
        Me.Close()

    End Sub

    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Ponto_Iluminacao_Tsb_Qtd_Urbano.Click, Tsp_Ponto_Iluminacao_Tsb_Qtd_Rural.Click, Tsp_Ponto_Iluminacao_Tsb_Qtd_Distribuidora.Click, Tsp_Ponto_Iluminacao_Tsb_Qtd_Outros.Click
        ' One handler serves the urban, rural, distributor and other count buttons, and sender
        ' tells the shared helper which of them was clicked.
        Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Ponto_Iluminacao}, {Tsp_Ponto_Iluminacao})
    End Sub

    Private Sub Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Carregar.Click
        ' A zero or negative id skips loading entirely, and no wait message is shown.
        If idbl_id > 0 Then
            '------------------------------------------------------------------------------------------------------
            ' Exibir mensagem de processamento
            '------------------------------------------------------------------------------------------------------
            Dim ofrm_Aguarde = New Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(istr_table_name, "").ToLower & ",...")
            Try
                If Not ofrm_Aguarde Is Nothing Then
                    ofrm_Aguarde.Show(Me)

                End If

                ' The criterion is rebuilt from the owner on every call instead of read from
                ' istr_criterio_owner, which is still empty during the first load from Load.
                Load_Sub_Tables_DataGridView(istr_table_name, {Dwg_Ponto_Iluminacao}, Get_Criterion_Sub_Table_Dependecy(Owner, istr_table_name, False, True), Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize, True, Sts_Barra_Progresso, "", False, -1, False)

            Finally
                If Not ofrm_Aguarde Is Nothing Then
                    ' The Finally block closes the wait form even if loading throws, so it never
                    ' stays open over the list.
                    ofrm_Aguarde.Close()

                End If
                ofrm_Aguarde = Nothing
            End Try

        End If
    End Sub

    Private Sub Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Exportar.Click
        ' Exports whatever rows the grid holds at the time of the click.
        Export_DataGridView(Dwg_Ponto_Iluminacao)
    End Sub

    Private Sub Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Imprimir.Click
        ' Prints by table name against the BD_Falcon integration, not from the grid contents.
        Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, istr_table_name)
    End Sub

    '==================================================================================================================
    ' Seleciona o Formulário de Transferência
    '==================================================================================================================
    Private Sub Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Transferir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Ponto_Iluminacao_Tsddb_Opcao_Tsmi_Transferir.Click
        ' Passes the stored owner id, which is 0 unless the owner was a Frm_Cadastro_Ponto_Notavel
        ' form.
        Dim ofrm_Trf_Pnt_Ilu = New Frm_Trf_Pip_Pnt("", idbl_id_ponto_notavel, "")
        ' Shown modeless with this form as owner, so the list stays usable.
        ofrm_Trf_Pnt_Ilu.Show(Me)

    End Sub

    '==================================================================================================================
    ' Controles da Rotina - Utilização de Datagridview
    '==================================================================================================================
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dwg_Ponto_Iluminacao.CellDoubleClick
        ' Row index -1 is the column header row, so double-clicks on headers are ignored.
        If Not e.RowIndex < 0 Then
            ' Unlike the load, this criterion is built with an empty table name.
            Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Owner, "", False, True))

        End If

    End Sub

    ''' <summary>
    ''' Public, unlike the event handlers, and takes an Object so it can be called with any sender.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(ByVal sender As Object)
        ' DirectCast throws InvalidCastException when sender is not a DataGridView.
        Dim odwg_Sender As DataGridView = DirectCast(sender, DataGridView)
        ' Passes the grid together with the list's toolstrip to the shared totalizing helper.
        Totalize_Sub_Tables_DataGridView_Toolstrip(odwg_Sender, {Tsp_Ponto_Iluminacao})
        sender = odwg_Sender

    End Sub

End Class
