' A list window shows the records of one sub-table that belong to a parent record. The constructor
' takes the parent id and an optional owner criterion from the call parameters. Load needs an
' Owner, and the form closes itself if there is none. Load gets the table name from the form's
' Name, then clicks the load menu item. That handler builds the dependency criterion and fills the
' grid while a wait window is shown. The toolbar buttons filter, export, print and close the list,
' and a row double-click goes to a shared helper.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel
Imports Falcon_Cad.Mod_Forms
Partial Public Class Frm_Lista_Un_Transformador

#Region "Variaveis"
    ''' <summary>
    ''' Parent record id from the call parameters. The load handler only fills the grid when this is
    ''' greater than zero.
    ''' </summary>
    Private idbl_id As Double = 0
    Private istr_table_name As String = String.Empty
    Private istr_criterion_owner As String = String.Empty
    ''' <summary>
    ''' Set only when the owner is Frm_Cadastro_Ponto_Notavel, and only after the first load has
    ''' run.
    ''' </summary>
    Private idbl_id_ponto_notavel As Double = 0
    Private icls_Parameters_Forms As Clas_Forms.Call_Forms = Nothing

#End Region 'Fim -> Variaveis

#Region "Construtor"

    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        '
        InitializeComponent()
        '
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            idbl_id = Parameters_Forms.Id
            ' A missing owner criterion becomes an empty string, so the later Trim.Length checks
            ' never run on Nothing.
            istr_criterion_owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner),
                                       "",
                                       Parameters_Forms.Criterion_Owner)
        End If
        '
    End Sub : 'New

#End Region 'Fim -> Construtor

#Region "Form"

#Region "LOAD"

    Private Sub Frm_Lista_Un_Transformador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '
        istr_table_name = Normalize_Table_Name(Me.Name)
        '
        If Not Me.Owner Is Nothing Then
            '---------------------------------------------------------------------------------------
            'ICONES
            Me.Icon = Me.Owner.Icon
            '---------------------------------------------------------------------------------------
            'centralizar janela.
            Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
            '---------------------------------------------------------------------------------------
            'Posição de janela.
            Me.Top = Me.Top + 100
            '---------------------------------------------------------------------------------------
            'Estruras
            Dwg_Un_Transformador.Columns.Clear()
            '---------------------------------------------------------------------------------------
            'Layout da tela
            Me.Update()
            ' The form is made visible before loading so the wait window can be shown with this
            ' form as its owner.
            Me.Visible = True
            '
            Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Carregar.PerformClick()
            '
            If Me.Owner.Name = GetType(Frm_Cadastro_Ponto_Notavel).Name Then
                idbl_id_ponto_notavel = Clas_Objetos.Get_Value_Field_Id(Me.Owner, "Txt_Id")
            End If
        Else
            ' Without an owner there is no parent to filter by, so the form closes during its own
            ' Load.
            Me.Close()
        End If
        '
    End Sub : 'Frm_Lista_Un_Transformador_Load

    Private Sub Frm_Lista_Un_Transformador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        ' The form disposes itself on close, so a new instance is needed to show the list again.
        Me.Dispose()
    End Sub
#End Region 'Fim -> LOAD

#Region "TOOLSTRIP"
    Private Sub Tsp_Un_Transformador_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Transformador_Tsb_Fechar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The urban, rural, distributor and other buttons share this handler; the helper tells them
    ''' apart by sender.
    ''' </summary>
    Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Transformador_Tsb_Qtd_Urbano.Click,
                                                                                                  Tsp_Un_Transformador_Tsb_Qtd_Rural.Click, Tsp_Un_Transformador_Tsb_Qtd_Distribuidora.Click,
                                                                                                  Tsp_Un_Transformador_Tsb_Qtd_Outros.Click

        Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, {Dwg_Un_Transformador}, {Tsp_Un_Transformador})
    End Sub

    Private Sub Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Carregar.Click
        ' With an id of zero nothing loads, and the grid keeps the empty column set left by Load.
        If idbl_id > 0 Then
            '
            Dim fAguarde As Frm_Aguarde
            Dim istr_criterion_dependecy As String = String.Empty
            ' The caption uses the table comment in lower case, looked up with an empty second
            ' argument.
            fAguarde = New Frm_Aguarde("Aguarde carregando, " + Get_Table_Comment(istr_table_name, "").ToLower + ",...")
            Try
                If Not fAguarde Is Nothing Then fAguarde.Show(Me)
                '
                If istr_criterion_owner.Trim.Length > 0 Then
                    istr_criterion_dependecy = istr_criterion_owner
                Else
                    istr_criterion_dependecy = Get_Criterion_Sub_Table_Dependecy(Me.Owner, istr_table_name, False, True)
                End If
                '
                Load_Sub_Tables_DataGridView(istr_table_name,
                                              {Dwg_Un_Transformador},
                                              istr_criterion_dependecy,
                                              Clas_Objetos.CO_Method_DataGriwView_Sub_Tables_Totalize,
                                              True,
                                              Sts_Barra_Progresso,
                                              "",
                                              False,
                                              -1,
                                              False)
                '
            Finally
                ' Finally closes the wait window even when the grid load throws, so it is never
                ' left open.
                If Not fAguarde Is Nothing Then fAguarde.Close()
                fAguarde = Nothing
            End Try
            '
        End If
        '
    End Sub : 'Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Carregar_Click
    Private Sub Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Exportar.Click
        Export_DataGridView(Dwg_Un_Transformador)
        '
    End Sub : 'Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Exportar_Click

    Private Sub Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Imprimir.Click
        Imprimir_Listagem_Cadastros(Me, Clas_Main.Integracao.BD_Falcon, istr_table_name, "", False)
        '
    End Sub : 'Tsp_Un_Transformador_Tsddb_Opcao_Tsmi_Imprimir_Click
#End Region 'Fim -> TOOLSTRIP

#Region "DATAGRID"
    Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dwg_Un_Transformador.CellDoubleClick
        If e.RowIndex >= 0 Then
            ' Header clicks have RowIndex -1 and are ignored. When a caller criterion exists, an
            ' empty string is passed; otherwise the criterion comes from the Owner, this time with
            ' an empty table name.
            Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, IIf(istr_criterion_owner.Trim.Length > 0,
                                                                           "",
                                                                           Get_Criterion_Sub_Table_Dependecy(Me.Owner, "", False, True)))
        End If
        '
    End Sub : 'Dwg_Sub_Tabelas_CellDoubleClick
    ''' <summary>
    ''' Public so code outside the form can reach it. It passes the sender and this form's toolstrip
    ''' to the shared totalize helper.
    ''' </summary>
    Public Sub Dwg_Sub_Tabelas_Totaliza(sender As Object)
        '
        Totalize_Sub_Tables_DataGridView_Toolstrip(sender, {Tsp_Un_Transformador})
        '
    End Sub : 'Dwg_Sub_Tabelas_Totaliza
#End Region 'Fim -> DATAGRID

#End Region 'Fim -> Form

End Class : 'Fim_Classe -> Frm_Lista_Un_Transformador
