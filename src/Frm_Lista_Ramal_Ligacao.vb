' Shows a grid of the records tied to one record of the owner form, and lets the user load,
' filter, export, print and open them. The constructor takes the record id from the optional
' Call_Forms parameters. Load works out the table name from the form's Name, places the form over
' its owner, clears the grid and then fires the Carregar menu item. That item fills the grid
' through shared helpers, using a criterion built from the owner form. The form only works with an
' Owner: without one it closes during Load, and the criterion calls also read Me.Owner.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sys.Clas_Enumeradores
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Clas_Main

Partial Public Class Frm_Lista_Ramal_Ligacao

#Region " Declaraciones Globales "

  ''' <summary>
  ''' Id of the owner's record. It stays 0 when no parameters are passed, and Carregar only loads
  ''' when it is greater than 0, so the grid then stays empty.
  ''' </summary>
  Private idbl_id As Double = 0
  ''' <summary>
  ''' Filled only in Load. The load and print handlers use it, so they depend on Load having run
  ''' first; before that they see an empty name.
  ''' </summary>
  Private istr_table_name As String = String.Empty
  ''' <summary>
  ''' Kept for the life of the form, but this file only reads its Id.
  ''' </summary>
  Private icls_Parameters_Forms As Call_Forms = Nothing

#End Region

#Region " M e t o d o s "

  ''' <summary>
  ''' InitializeComponent runs before the parameters are read. A Nothing argument leaves both fields
  ''' at their defaults, so the form opens with no record to load.
  ''' </summary>
  Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

    '-------------------------------------------------------------------------------------------------------------------
    ' Carrega Metodo
    '-------------------------------------------------------------------------------------------------------------------

    InitializeComponent()

    ' Verifica se os parametros foram passados corretamente.
    '-------------------------------------------------------------------------------------------------------------------
    If Not IsNothing(Parameters_Forms) Then
      Me.icls_Parameters_Forms = Parameters_Forms
      idbl_id = Parameters_Forms.Id
    End If

  End Sub

  ''' <summary>
  ''' The order matters here. The table name must be set before PerformClick triggers Carregar,
  ''' because the load handler reads it for both the caption and the query.
  ''' </summary>
  Private Sub Frm_Lista_Ramal_Ligacao_Load(sender As Object, e As EventArgs) Handles Me.Load

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de carga do formulario.
    '-------------------------------------------------------------------------------------------------------------------

    ' Carrega o nome da tabela para uso no formulario.
    '-------------------------------------------------------------------------------------------------------------------
    Me.istr_table_name = Normalize_Table_Name(Me.Name)

    ' Centraliza o Formulario.
    '-------------------------------------------------------------------------------------------------------------------
    If Me.Owner IsNot Nothing Then

      ' All setup sits inside this branch because the load criterion and the double-click
      ' criterion are both built from Me.Owner. An ownerless form is closed instead. The form
      ' moves 100 pixels down after centering so it does not fully cover the owner.
      Me.Icon = Me.Owner.Icon

      ' Coloca o Formulario Master no centro do Formulario Pai.
      '------------------------------------------------------------------------------------------------------------------
      Center_Form_By_Owner(Me, Me.Owner)

      ' Desloca o formulario para baixo.
      '------------------------------------------------------------------------------------------------------------------
      Me.Top = Me.Top + 100

      ' Limpa o datagridview.
      '------------------------------------------------------------------------------------------------------------------
      Me.Dwg_Ramal_Ligacao.Columns.Clear()

      ' Carrega o datagridview.
      '------------------------------------------------------------------------------------------------------------------
      Me.Tsp_Ramal_Ligacao_Tsddb_Opcao_Tsmi_Carregar.PerformClick()

    Else

      ' Fecha o formulario.
      '-----------------------------------------------------------------------------------------------------------------
      Me.Close()

    End If

  End Sub

  ''' <summary>
  ''' The form is disposed explicitly when it closes. Focus goes back to the owner, if there is one,
  ''' so the user returns to the form that opened this list.
  ''' </summary>
  Private Sub Frm_Lista_Ramal_Ligacao_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de fechamento do formulario.
    '-------------------------------------------------------------------------------------------------------------------

    ' Coloca o formulario pai na frente.
    '-------------------------------------------------------------------------------------------------------------------
    If Me.Owner IsNot Nothing Then Me.Owner.BringToFront()

    ' Libera o formulario.
    '------------------------------------------------------------------------------------------------------------------
    Me.Dispose()

  End Sub

  Private Sub Tsp_Ramal_Ligacao_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Ramal_Ligacao_Tsb_Fechar.Click

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de fechamento do formulario.
    '-------------------------------------------------------------------------------------------------------------------

    Me.Close()

  End Sub

  ''' <summary>
  ''' One handler serves all four Km filter buttons, and the shared helper tells them apart through
  ''' sender. The grid and toolstrip are each wrapped in a one-element array because the helper
  ''' takes arrays of grids and toolstrips.
  ''' </summary>
  Private Sub Tsp_Sub_Tabelas_Filtro_Tsb_Filtro_Click(sender As Object, e As EventArgs) Handles Tsp_Ramal_Ligacao_Tsb_Km_Urbano.Click, Tsp_Ramal_Ligacao_Tsb_Km_Rural.Click, Tsp_Ramal_Ligacao_Tsb_Km_Outros.Click, Tsp_Ramal_Ligacao_Tsb_Km_Distribuidora.Click

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de click da opcao filtro.
    '-------------------------------------------------------------------------------------------------------------------

    ' Carrega os datagridview na matriz.
    '-------------------------------------------------------------------------------------------------------------------
    Dim Matriz_Dwg(0 To 0) As DataGridView
    Matriz_Dwg(0) = Me.Dwg_Ramal_Ligacao

    ' Carrega os toolstrip na matriz.
    '-------------------------------------------------------------------------------------------------------------------
    Dim Matriz_Tsp(0 To 0) As ToolStrip
    Matriz_Tsp(0) = Me.Tsp_Ramal_Ligacao

    ' Chama o filtro.
    '-------------------------------------------------------------------------------------------------------------------
    Call Tsp_Sub_Tables_Filter_Tsb_Filter_Click(sender, Matriz_Dwg, Matriz_Tsp)

  End Sub

  ''' <summary>
  ''' Does nothing when idbl_id is 0 or negative. The wait form's text is built from the table
  ''' comment returned for istr_table_name, lowercased.
  ''' </summary>
  Private Sub Tsp_Ramal_Ligacao_Tsddb_Opcao_Tsmi_Carregar_Click(sender As Object, e As EventArgs) Handles Tsp_Ramal_Ligacao_Tsddb_Opcao_Tsmi_Carregar.Click

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de click da opcao carrega.
    '-------------------------------------------------------------------------------------------------------------------

    If Me.idbl_id > 0 Then

      ' Exibe frm aguarde.
      '-------------------------------------------------------------------------------------------------------------------
      Dim Frm_Aguarde As New Frm_Aguarde("Aguarde carregando, " & Get_Table_Comment(Me.istr_table_name, "").ToLower & ",...")
      ' The Finally block closes the wait form even if loading throws. The exception itself is not
      ' caught here, so it still reaches the caller.
      Try
        If Frm_Aguarde IsNot Nothing Then Frm_Aguarde.Show(Me)

        ' Carrega o datagridview.
        '-------------------------------------------------------------------------------------------------------------------
        Load_Sub_Tables_DataGridView(Me.istr_table_name, {Me.Dwg_Ramal_Ligacao}, Get_Criterion_Sub_Table_Dependecy(Me.Owner, Me.istr_table_name, False, False), CO_Method_DataGriwView_Sub_Tables_Totalize, True, Me.Sts_Barra_Progresso, "", False, -1, False)

      Finally
        ' Fecha o aguarde.
        '-------------------------------------------------------------------------------------------------------------------
        If Frm_Aguarde IsNot Nothing Then
          Frm_Aguarde.Close()
        End If
        Frm_Aguarde = Nothing
      End Try

    End If

  End Sub

  ''' <summary>
  ''' Exports the grid as it currently stands, so any active filter or empty result is exported as
  ''' shown.
  ''' </summary>
  Private Sub Tsp_Ramal_Ligacao_Tsddb_Opcao_Tsmi_Exportar_Click(sender As Object, e As EventArgs) Handles Tsp_Ramal_Ligacao_Tsddb_Opcao_Tsmi_Exportar.Click

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de click da opcao exportar.
    '-------------------------------------------------------------------------------------------------------------------

    Call Export_DataGridView(Me.Dwg_Ramal_Ligacao)

  End Sub

  ''' <summary>
  ''' Prints through the shared listing routine, using the table name set in Load.
  ''' </summary>
  Private Sub Tsp_Ramal_Ligacao_Tsddb_Opcao_Tsmi_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Ramal_Ligacao_Tsddb_Opcao_Tsmi_Imprimir.Click

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de click da opcao imprimir.
    '-------------------------------------------------------------------------------------------------------------------

    Call Imprimir_Listagem_Cadastros(Me, Integracao.BD_Falcon, Me.istr_table_name)

  End Sub

  ''' <summary>
  ''' RowIndex is -1 for a header cell, so double-clicking a column header opens nothing.
  ''' </summary>
  Private Sub Dwg_Sub_Tabelas_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dwg_Ramal_Ligacao.CellDoubleClick

    '-------------------------------------------------------------------------------------------------------------------
    ' Evento de duplo click do datagridview.
    '-------------------------------------------------------------------------------------------------------------------

    If e.RowIndex >= 0 Then

      ' Unlike the load call, this criterion is built with an empty table name and a True last
      ' flag, so the form opened here gets a different criterion from the one that filled the
      ' grid.
      Call Call_Form_Sub_Tables_DataGridVIew_DoubleClick(sender, Me, Get_Criterion_Sub_Table_Dependecy(Me.Owner, String.Empty, False, True))

    End If

  End Sub

  ''' <summary>
  ''' Public so it can be reached from outside the form. The sender must be a DataGridView, or the
  ''' DirectCast throws. The totals are written to this form's toolstrip.
  ''' </summary>
  Public Sub Dwg_Sub_Tabelas_Totaliza(ByVal sender As Object)

    '-------------------------------------------------------------------------------------------------------------------
    ' Totaliza o datagridview na barra de opcoes.
    '-------------------------------------------------------------------------------------------------------------------

    Call Totalize_Sub_Tables_DataGridView_Toolstrip(DirectCast(sender, DataGridView), {Me.Tsp_Ramal_Ligacao})

  End Sub

#End Region

End Class
