' Maps street-type labels from the Oracle table E2.RUAS onto street-type records in the MySQL CEP
' database, storing each pair in cv_tplogra_u. On load the form fills two grids: the local types
' and the existing mappings. A button loads the distinct Oracle labels on demand. The user then
' selects one row in each of the first two grids to add a mapping, or selects a mapping row to
' delete it. Each insert or delete reloads the mapping grid. Errors are reported from the
' connection's last ADODB error when there is one, otherwise from the exception message.
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Class frm_Converte_Logradouros
    ''' <summary>
    ''' Both fields are resolved once, when the form is constructed and before Load runs; the second
    ''' lookup uses this value, so the two declarations must stay in this order.
    ''' </summary>
    Private istr_UF As String = Clas_Main.GetValorCampoTabela("uf", Clas_Main.Integracao.BD_Falcon & ".`empresa`", "", "", True)
    ''' <summary>
    ''' The state abbreviation read above is concatenated into the filter on `sigla` to find that
    ''' state's row id in the CEP database's uf table.
    ''' </summary>
    Private idbl_id_uf As Double = Clas_Main.GetValorCampoTabela("id", Clas_Main.Integracao.BD_Cep_Nss & ".`uf`", "`sigla` = '" & istr_UF & "'", 0, True)
    Private Sub frm_Converte_Logradouros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The icon is copied only when the form was shown with an owner; otherwise it keeps its
        ' own.
        If Not (Owner Is Nothing) Then Icon = Owner.Icon
        Carrega_TpLogra()
        Carrega_Cv_TpLograU()
    End Sub
    Private Sub Carrega_TpLogra()
        Dim strSQL As String = "SELECT `id`, `sigla`, `descricao` FROM " & Clas_Main.Integracao.BD_Cep_Nss & "." & Clas_Pad_Pesq.istrTabela_Cep_TpLogra & " ORDER BY `sigla` ASC"
        Try
            ' Fills dwg_Tplogra, which supplies the `id` column read when adding a mapping.
            Clas_MySQL.FillDataGrid(strSQL, dwg_Tplogra)
            dwg_Tplogra.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        Catch ex As Exception
            ' ADODB errors accumulate on the connection, so the last entry holds the provider's
            ' most recent description, which is preferred over the .NET message.
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try
    End Sub
    ''' <summary>
    ''' Has no Try of its own, so a failure here propagates to the caller; only the click handlers
    ''' wrap it in a Try.
    ''' </summary>
    Private Sub Carrega_Cv_TpLograU()
        ' Sorting by `id_sigla` first keeps all mappings for the same Oracle label next to each
        ' other.
        Dim strSQL As String = "SELECT * FROM " & Clas_Main.Integracao.BD_Cep_Nss & ".`cv_tplogra_u` ORDER BY `id_sigla` ASC, `id_tplogra` ASC"
        Clas_MySQL.FillDataGrid(strSQL, dwg_Cv_TpLogra_U)
        dwg_Cv_TpLogra_U.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub
    Private Sub btn_Carrega_Tipo_Rua_U_Click(sender As Object, e As EventArgs) Handles btn_Carrega_Tipo_Rua_U.Click
        Dim oleAdapt As New OleDb.OleDbDataAdapter
        Dim dste As New DataSet("Pesquisa")
        ' TRIM and UPPER collapse labels that differ only in case or surrounding spaces into one
        ' row, e.g. " rua" and "RUA" both give "RUA"; the alias TIPO is the column name read when
        ' adding a mapping.
        Dim strSQL As String = "SELECT DISTINCT TRIM(UPPER(TIPO)) TIPO FROM E2.RUAS ORDER BY UPPER(TIPO) ASC"
        Dim ado As New ADODB.Recordset
        Try
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then
                If Clas_Oracle.Query_Consult_Oracle(strSQL, ado, False, True) Then
                    With ado
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                ' The recordset is converted to a DataTable and merged into a new
                                ' table named "Tabela", which DataMember then binds to the grid.
                                dste.Tables.Add("Tabela").Merge(ado.ToDataTable)
                                dwg_Tipo_Rua_U.DataSource = dste
                                dwg_Tipo_Rua_U.DataMember = "Tabela"
                                dwg_Tipo_Rua_U.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
                                ' Disabling the button after a non-empty result keeps the list
                                ' from loading twice; an empty result leaves it enabled, and the
                                ' Catch re-enables it.
                                btn_Carrega_Tipo_Rua_U.Enabled = False
                            End If
                        End If
                    End With
                Else
                    MessageBox.Show("Não foi possível consultar.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Não foi possível conectar.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            With Clas_Oracle.Adodb_Connection_Oracle
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
            btn_Carrega_Tipo_Rua_U.Enabled = True
        Finally
            ' Runs on success and failure alike, so the Oracle connection opened above is always
            ' closed.
            ado = Nothing
            Clas_Oracle.Disconnect_Oracle()
        End Try
    End Sub
    Private Sub btn_Inclui_Cv_TpLogra_U_Click(sender As Object, e As EventArgs) Handles btn_Inclui_Cv_TpLogra_U.Click
        Dim strSQL As String = ""
        Dim strSigla As String = ""
        Dim dblId_TpLogra As Double = 0
        Try
            If dwg_Tipo_Rua_U.SelectedRows.Count > 0 And dwg_Tplogra.SelectedRows.Count > 0 Then
                With dwg_Tipo_Rua_U
                    strSigla = .SelectedRows(0).Cells("TIPO").Value.ToString
                End With
                With dwg_Tplogra
                    ' A non-numeric or missing id falls back to 0, so the duplicate check and
                    ' insert then use `id_tplogra` = 0.
                    dblId_TpLogra = Convert.ToDouble(IIf(IsNumeric(.SelectedRows(0).Cells("id").Value), .SelectedRows(0).Cells("id").Value, 0))
                End With
                ' Backslashes are doubled before quotes are doubled, so the value sits inside
                ' MySQL single quotes literally, e.g. R\'A becomes R\\''A.
                Dim strSigla_Sql As String = Replace(Replace(strSigla, "\", "\\"), "'", "''")
                ' The pair (type id, label) is checked before inserting, so the same label is
                ' never mapped twice to the same type from this form.
                If Not Clas_Main.VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Cep_Nss & ".`cv_tplogra_u`", "`id_tplogra` = " & dblId_TpLogra & " AND `id_sigla` = '" & strSigla_Sql & "'") Then
                    strSQL = "INSERT INTO " & Clas_Main.Integracao.BD_Cep_Nss & ".`cv_tplogra_u` (`id_tplogra`, `id_sigla`) VALUES (" & dblId_TpLogra & ",'" & strSigla_Sql & "');"
                    With Clas_MySQL.Adodb_Connection
                        .Execute(strSQL)
                    End With
                    ' Reloading rebinds the grid so the new row and its generated id appear.
                    Carrega_Cv_TpLograU()
                Else
                    MessageBox.Show("Este tipo já foi relacionado para conversão!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Você precisa selecionar um tipo da U e um tipo do Falcon!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try
    End Sub
    Private Sub btn_Exclui_Cv_TpLogra_U_Click(sender As Object, e As EventArgs) Handles btn_Exclui_Cv_TpLogra_U.Click
        Dim strSQL As String = ""
        Dim dblId As Double = 0
        Try
            With dwg_Cv_TpLogra_U
                If .SelectedRows.Count > 0 Then
                    ' The cell text is implicitly converted to Double; a non-numeric value throws
                    ' and lands in the Catch below.
                    dblId = .SelectedRows(0).Cells("id").Value.ToString
                    ' Confirms the row still exists before deleting, so a mapping already removed
                    ' elsewhere shows a message instead of a silent no-op.
                    If Clas_Main.VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Cep_Nss & ".`cv_tplogra_u`", "`id` = " & dblId) Then
                        strSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Cep_Nss & ".`cv_tplogra_u` WHERE `id` = " & dblId & ";"
                        With Clas_MySQL.Adodb_Connection
                            .Execute(strSQL)
                        End With
                        ' The grid is reloaded only after a successful delete.
                        Carrega_Cv_TpLograU()
                    Else
                        MessageBox.Show("Não foi possível excluir o relacionamento!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    MessageBox.Show("Você precisa selecionar um tipo mapeado!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End With
        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try
    End Sub
End Class
