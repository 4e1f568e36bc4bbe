' Lets a user pair rows of a U list, read from Oracle by the query passed in, with rows of a
' Falcon MySQL table, and keeps the pairs in `conversao_nss`.`cv_<table>_u`. On load the form
' takes its title from the Falcon table comment, creates the pair table if needed, and fills the
' Falcon grid and the pair grid. The U grid fills only when the load button is pressed. Inclui
' stores the selected U row's IDITEM with the selected Falcon row's id, and asks first when either
' is already used. Exclui deletes the selected pair by its id, and each change reloads the pair
' grid from the database.
Option Explicit
Option Strict Off

Imports Falcon_Sup
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frm_Converte_Tabelas

#Region "Variáveis Globais"
    ''' <summary>
    ''' Lowercased in the constructor. Only this name, never the synonym, builds the pair table
    ''' name, so passing a synonym does not change where pairs are stored.
    ''' </summary>
    Private istr_Tabela_Falcon As String = ""
    ''' <summary>
    ''' When non-blank, this replaces istr_Tabela_Falcon for the title comment lookup and for the
    ''' Falcon grid query, but not for the pair table.
    ''' </summary>
    Private istr_Tabela_Falcon_Sinonimo As String = ""
    ''' <summary>
    ''' Oracle query run by btn_Carrega_Click. Its result must hold an IDITEM column, because
    ''' btn_Inclui_Click reads the U code from that cell.
    ''' </summary>
    Private istr_Sql_Useall As String = ""
#End Region 'Variáveis Globais

    ''' <summary>
    ''' The synonym defaults to empty, which makes the load code fall back to istr_Tabela_Falcon.
    ''' Both names are lowercased here, so the later ToLower calls on istr_Tabela_Falcon return the
    ''' same text.
    ''' </summary>
    Public Sub New(ByVal pTabela_Falcon As String, ByVal pSql_USeall As String, Optional ByVal pTabela_Falcon_Sinonimo As String = "")

        InitializeComponent()
        istr_Tabela_Falcon = pTabela_Falcon.ToLower
        istr_Tabela_Falcon_Sinonimo = pTabela_Falcon_Sinonimo.ToLower
        istr_Sql_Useall = pSql_USeall

    End Sub

    Private Sub frm_Converte_Tabelas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim lstr_Comment As String = ""

        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
        End If

        ' IIf picks the synonym when it is non-blank, otherwise the normalized Falcon name, and
        ' the comment of that table becomes the window title.
        lstr_Comment = Mod_Structure_Table.Get_Table_Comment(IIf(istr_Tabela_Falcon_Sinonimo.Trim <> "", istr_Tabela_Falcon_Sinonimo, Normalize_Table_Name(istr_Tabela_Falcon)), Integracao.BD_Falcon)
        ' A blank comment falls back to the synonym, so with neither a comment nor a synonym the
        ' title shows empty parentheses.
        If lstr_Comment.Trim = "" Then
            lstr_Comment = istr_Tabela_Falcon_Sinonimo
        End If
        Me.Text = "Relaciona tabela (" & lstr_Comment & ")"

        ' The pair table must exist before Carrega_Tabela_Cv selects from it, or the select would
        ' fail the first time this table name is used.
        Cria_Tabela_Conversao()

        ' The U grid is not filled here; it waits for btn_Carrega, which opens its own Oracle
        ' connection.
        Carrega_Tabela_Falcon()
        Carrega_Tabela_Cv()

    End Sub

    ''' <summary>
    ''' Connects to Oracle, runs istr_Sql_Useall and binds the rows to the U grid through a DataSet
    ''' table named Tabela. A closed recordset or zero rows leave the grid and the button unchanged
    ''' with no message. Only a non-empty result disables the button, so the list loads once per
    ''' form.
    ''' </summary>
    Private Sub btn_Carrega_Click(sender As System.Object, e As System.EventArgs) Handles btn_Carrega.Click

        Dim MySQL_DataAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
        Dim MySQL_DataSet As New DataSet("Pesquisa")
        Dim ORA_Rs_Consulta As New ADODB.Recordset
        Dim lblnOk As Boolean = False

        Try

            lblnOk = Clas_Oracle.Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password)
            If lblnOk Then
                lblnOk = Clas_Oracle.Query_Consult_Oracle(istr_Sql_Useall, ORA_Rs_Consulta, False, True)
                If lblnOk Then
                    With ORA_Rs_Consulta
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                MySQL_DataSet.Tables.Add("Tabela").Merge(ORA_Rs_Consulta.ToDataTable)
                                dwg_Tabela_U.DataSource = MySQL_DataSet
                                dwg_Tabela_U.DataMember = "Tabela"
                                dwg_Tabela_U.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
                                btn_Carrega.Enabled = False

                            End If
                        End If
                    End With
                Else
                    MessageBox.Show("Não foi possível consultar.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Não foi possível conectar.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ' The newest entry of the Oracle connection's Errors collection, at Count - 1, is
            ' shown when any exists; otherwise the exception's own message is shown.
            With Clas_Oracle.Adodb_Connection_Oracle
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
            ' Re-enabled so the user can retry after an error.
            btn_Carrega.Enabled = True
        Finally
            ORA_Rs_Consulta = Nothing
            ' Runs on every path, success included, so no Oracle connection stays open between
            ' clicks. The grid keeps its rows because they were merged into the DataSet.
            Disconnect_Oracle()
        End Try

    End Sub

    ''' <summary>
    ''' Builds a SELECT that always takes id and adds sigla, valor and descricao only when that
    ''' column exists, so a table with any subset of them loads. For example, a table with sigla and
    ''' descricao but no valor gives SELECT `id` ,`sigla`,`descricao`  FROM &lt;db&gt;.&lt;table&gt;
    ''' ORDER BY `id` ASC. btn_Inclui_Click reads the id cell of this grid.
    ''' </summary>
    Private Sub Carrega_Tabela_Falcon()

        Dim llblnOk_Sigla As Boolean = False
        Dim llblnOk_Valor As Boolean = False
        Dim llblnOk_Descricao As Boolean = False
        Dim lstr_Sql As String = ""
        Dim lstr_Tabela As String = ""

        Try

            If istr_Tabela_Falcon_Sinonimo.Trim <> "" Then
                lstr_Tabela = istr_Tabela_Falcon_Sinonimo
            Else
                lstr_Tabela = istr_Tabela_Falcon
            End If

            llblnOk_Sigla = Valid_Exist_Column_Name(Integracao.BD_Falcon, Normalize_Table_Name(lstr_Tabela), "sigla")
            llblnOk_Valor = Valid_Exist_Column_Name(Integracao.BD_Falcon, Normalize_Table_Name(lstr_Tabela), "valor")
            llblnOk_Descricao = Valid_Exist_Column_Name(Integracao.BD_Falcon, Normalize_Table_Name(lstr_Tabela), "descricao")

            lstr_Sql = "SELECT `id` " _
                       & IIf(llblnOk_Sigla, ",`sigla`", "") _
                       & IIf(llblnOk_Valor, ",`valor`", "") _
                       & IIf(llblnOk_Descricao, ",`descricao`", "") _
                       & "  FROM " & Integracao.BD_Falcon & "." & Normalize_Table_Name(lstr_Tabela) _
                       & " ORDER BY `id` ASC"

            Clas_MySQL.FillDataGrid(lstr_Sql, dwg_Tabela_Falcon)
            dwg_Tabela_Falcon.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        Catch ex As Exception
            ' Errors are reported from the MySQL connection in the same way as in
            ' btn_Carrega_Click.
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try

    End Sub

    ''' <summary>
    ''' Lists every stored pair ordered by its own id. The id cell is the key btn_Exclui_Click
    ''' deletes by.
    ''' </summary>
    Private Sub Carrega_Tabela_Cv()

        Dim lstr_Sql As String = ""

        Try

            lstr_Sql = "SELECT * FROM `conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u` ORDER BY `id` ASC, `id_useall` ASC, `id_falcon` ASC"

            Clas_MySQL.FillDataGrid(lstr_Sql, dwg_Tabela_Cv)
            dwg_Tabela_Cv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        Catch ex As Exception
            With Clas_MySQL.Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try

    End Sub

    ''' <summary>
    ''' Needs one selected row in both the U grid and the Falcon grid. An exact pair already stored
    ''' is refused outright. A Falcon id or U code already used in another pair brings up a Yes/No
    ''' prompt whose default button is No, and answering No ends the click without writing. Example:
    ''' with pair (5,'A7') stored, choosing Falcon 12 and U 'A7' passes the first check if 12 is
    ''' unused and asks at the second; on Yes, the row for 'A7' gets id_falcon 12.
    ''' </summary>
    Private Sub btn_Inclui_Click(sender As System.Object, e As System.EventArgs) Handles btn_Inclui.Click

        ' Starts True so that, when neither code is used elsewhere, both prompts are skipped and
        ' the insert runs.
        Dim lblnReturn As Boolean = True
        Dim lstr_Sql As String = ""
        Dim lstr_CodigoU As String = ""
        Dim ldbl_CodigoFalcon As Double = 0

        Try

            If dwg_Tabela_U.SelectedRows.Count > 0 And dwg_Tabela_Falcon.SelectedRows.Count > 0 Then

                With dwg_Tabela_U
                    lstr_CodigoU = .SelectedRows(0).Cells("IDITEM").Value.ToString
                End With

                With dwg_Tabela_Falcon
                    ' Option Strict Off converts the cell text to Double implicitly. A blank or
                    ' non-numeric id throws and is reported by the Catch.
                    ldbl_CodigoFalcon = .SelectedRows(0).Cells("id").Value.ToString
                End With

                ' The branch is entered only when no stored row has both this Falcon id and this U
                ' code.
                If Not VerificaRegistroTabela("`id`", "`conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u`", "`id_falcon` = " & ldbl_CodigoFalcon & " AND `id_useall` = '" & Set_String_MySql(lstr_CodigoU, False) & "'") Then

                    If VerificaRegistroTabela("`id`", "`conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u`", "`id_falcon` = " & ldbl_CodigoFalcon) Then

                        If MessageBox.Show("Este código do Falcon já foi relacionado em outra linha para conversão!" & vbCrLf _
                                           & "Deseja relacionar novamente?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                            lblnReturn = True
                        Else
                            lblnReturn = False
                        End If

                    End If

                    If lblnReturn Then

                        ' Reached only when the Falcon prompt was accepted or was not needed.
                        If VerificaRegistroTabela("`id`", "`conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u`", "`id_useall` = '" & Set_String_MySql(lstr_CodigoU, False) & "'") Then

                            If MessageBox.Show("Este código do U já foi relacionado em outra linha para conversão!" & vbCrLf _
                                               & "Deseja relacionar novamente?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                                lblnReturn = True
                            Else
                                lblnReturn = False
                            End If

                        End If

                    End If

                    If lblnReturn Then

                        ' A U code may appear in only one pair, so relating it again moves its
                        ' pair to this Falcon id.
                        lstr_Sql = "INSERT INTO `conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u` (`id_falcon`, `id_useall`) VALUES (" & ldbl_CodigoFalcon & ",'" & Set_String_MySql(lstr_CodigoU, False) & "') ON DUPLICATE KEY UPDATE `id_falcon` = VALUES(`id_falcon`);"

                        Adodb_Connection.Execute(lstr_Sql)
                        ' Reloads the grid so that it shows the new or moved pair with its id.
                        Carrega_Tabela_Cv()

                    End If

                Else
                    MessageBox.Show("Este tipo já foi relacionado para conversão!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else
                MessageBox.Show("Você precisa selecionar um da U e um do Falcon!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the pair selected in the pair grid by its id, after checking that the row still
    ''' exists. If it is already gone, an information message is shown and the grid is not reloaded.
    ''' </summary>
    Private Sub btn_Exclui_Click(sender As System.Object, e As System.EventArgs) Handles btn_Exclui.Click

        Dim lstr_Sql As String = ""
        Dim ldbl_Codigo As Double = 0

        Try

            With dwg_Tabela_Cv
                If .SelectedRows.Count > 0 Then

                    ldbl_Codigo = .SelectedRows(0).Cells("id").Value.ToString

                    If VerificaRegistroTabela("`id`", "`conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u`", "`id` = " & ldbl_Codigo) Then

                        lstr_Sql = "DELETE FROM `conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u` WHERE `id` = " & ldbl_Codigo & ";"
                        Adodb_Connection.Execute(lstr_Sql)
                        Carrega_Tabela_Cv()

                    Else
                        MessageBox.Show("Não foi possível excluir o relacionamento!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Else
                    MessageBox.Show("Você precisa selecionar um tipo mapeado!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End With

        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try

    End Sub

    ''' <summary>
    ''' IF NOT EXISTS makes this do nothing on later loads, so stored pairs are kept. The unique key
    ''' on id_useall lets the insert in btn_Inclui_Click turn a reused U code into an update. The
    ''' plain index on id_falcon lets one Falcon id appear in many pairs.
    ''' </summary>
    Private Sub Cria_Tabela_Conversao()

        Dim lstr_Sql As String = ""

        Try

            lstr_Sql = "CREATE TABLE IF NOT EXISTS `conversao_nss`.`cv_" & istr_Tabela_Falcon.ToLower & "_u` ("
            lstr_Sql += "  `id` int(11) NOT NULL AUTO_INCREMENT,"
            lstr_Sql += "  `id_falcon` bigint(1) NOT NULL DEFAULT '0',"
            lstr_Sql += "  `id_useall` varchar(100) NOT NULL DEFAULT '',"
            lstr_Sql += "  PRIMARY KEY (`id`),"
            lstr_Sql += "  UNIQUE KEY `iuk_id_useall` (`id_useall`),"
            lstr_Sql += "  KEY `idx_id_falcon` (`id_falcon`)"
            lstr_Sql += ") ENGINE=InnoDB DEFAULT CHARSET=latin1 ROW_FORMAT=COMPACT;"

            Adodb_Connection.Execute(lstr_Sql)

        Catch ex As Exception
            With Adodb_Connection
                If .Errors.Count > 0 Then
                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With
        End Try

    End Sub

End Class
