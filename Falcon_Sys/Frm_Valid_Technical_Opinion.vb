'//*************************************************************************************************
'// Validates the technical reports (laudos) of a period: lists, per movement table (*_dmv), the
'// active movements of the period that have no laudo yet; "Validar" issues one laudo per ticked
'// table and links those movements to it (id_laudo), so Imprimir Laudo can print it.
'//*************************************************************************************************
Imports Falcon_Sup

Public Class Frm_Valid_Technical_Opinion
    Inherits Form

    ''' <summary>
    ''' Bounds of the period, read by Load_Pending and Valid; they must be set before the form is
    ''' shown. Only their date part reaches the queries.
    ''' </summary>
    Public Property Date_Start As Date = Date.Today
    Public Property Date_Finish As Date = Date.Today

    ''' <summary>
    ''' SQL text added through Pending_Criterion to both the count and the update.
    ''' </summary>
    Private ReadOnly istr_Criterion As String
    Private ReadOnly idwg_Tables As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Private ReadOnly itxt_Observacao As New TextBox With {.Width = 300}

    '// pCriterion: optional extra condition on the movements (ANDed)
    Public Sub New(pCriterion As String)
        Dim lflp_Bottom As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36}
        Dim lbtn_Valid As New Button With {.Text = "Validar"}
        Dim lbtn_Close As New Button With {.Text = "Fechar"}

        istr_Criterion = pCriterion
        Size = New Size(620, 380)
        StartPosition = FormStartPosition.CenterParent

        ' The pending list is built on Load, so the period properties must already hold their
        ' values.
        AddHandler Load, Sub() Load_Pending()
        AddHandler lbtn_Valid.Click, AddressOf Valid
        AddHandler lbtn_Close.Click, Sub() Close()
        lflp_Bottom.Controls.AddRange({New Label With {.Text = "Observação:", .AutoSize = True, .Anchor = AnchorStyles.Left}, itxt_Observacao, lbtn_Valid, lbtn_Close})
        Controls.Add(idwg_Tables)
        Controls.Add(lflp_Bottom)
    End Sub

    Private Sub Load_Pending()
        Text = "Validar laudos de " & Date_Start.ToString("dd/MM/yyyy") & " a " & Date_Finish.ToString("dd/MM/yyyy")
        idwg_Tables.DataSource = Get_Pending_Technical_Opinion(Clas_Main.Integracao.BD_Falcon, Date_Start, Date_Finish, istr_Criterion)
        ' Read-only flags are set only when the grid has produced the validar column; all other
        ' columns are made read-only.
        If idwg_Tables.Columns.Contains("validar") Then
            For Each ldgc_Column As DataGridViewColumn In idwg_Tables.Columns
                ldgc_Column.ReadOnly = ldgc_Column.Name <> "validar"
            Next
        End If
    End Sub

    Private Sub Valid(sender As Object, e As EventArgs)
        Dim lstr_Laudos As New List(Of String)

        ' Commits a tick still in edit before the rows are read.
        idwg_Tables.EndEdit()
        Try
            For Each ldgr_Row As DataGridViewRow In idwg_Tables.Rows
                If CBool(ldgr_Row.Cells("validar").Value) Then
                    ' Each ticked table gets its own transaction and its own laudo, all with the
                    ' same observation text.
                    Dim ldbl_Id As Double = Valid_Technical_Opinion(Clas_Main.Integracao.BD_Falcon, ldgr_Row.Cells("tabela").Value.ToString, Date_Start, Date_Finish, itxt_Observacao.Text, istr_Criterion)
                    ' An id of 0 means nothing matched when the update ran, so that table is left
                    ' out of the summary.
                    If ldbl_Id > 0 Then lstr_Laudos.Add(ldgr_Row.Cells("descricao").Value.ToString & ": laudo " & ldbl_Id)
                End If
            Next
        Catch ex As Exception
            ' An error stops the loop at that table; laudos issued before it stay, each committed
            ' in its own transaction, and still appear in the summary below.
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The summary is shown after an error as well.
        MessageBox.Show(IIf(lstr_Laudos.Count > 0, "Laudos gerados:" & vbNewLine & String.Join(vbNewLine, lstr_Laudos), "Nenhum movimento validado.").ToString, Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reloading drops tables whose movements are now linked to a laudo.
        Load_Pending()
    End Sub

    '// Movement tables that have id_laudo and dt_movimento, with their count of active movements
    '// (id_tipo_situacao_dmv = 1) of the period still without laudo
    Private Shared Function Get_Pending_Technical_Opinion(pDataBase As String, pDate_Start As Date, pDate_Finish As Date, Optional pCriterion As String = "") As DataTable
        Dim ldt_Pending As New DataTable

        ' validar comes first so the tick column shows first; each row starts unticked.
        ldt_Pending.Columns.Add("validar", GetType(Boolean))
        ldt_Pending.Columns.Add("tabela", GetType(String))
        ldt_Pending.Columns.Add("descricao", GetType(String))
        ldt_Pending.Columns.Add("pendentes", GetType(Integer))

        ' Tables ending in _dmv (\_ makes the underscore literal in LIKE) with one COLUMNS row for
        ' each of id_laudo and dt_movimento, so COUNT(*) = 2 keeps only those having both. An
        ' empty pDataBase selects the current schema, which is why it is passed twice.
        For Each ldr_Table As DataRow In Sys_Get_Data("SELECT c.`TABLE_NAME`, t.`TABLE_COMMENT` FROM information_schema.`COLUMNS` c INNER JOIN information_schema.`TABLES` t ON t.`TABLE_SCHEMA` = c.`TABLE_SCHEMA` AND t.`TABLE_NAME` = c.`TABLE_NAME` " &
                                                      "WHERE c.`TABLE_SCHEMA` = IF(? = '', DATABASE(), ?) AND c.`COLUMN_NAME` IN ('id_laudo', 'dt_movimento') AND c.`TABLE_NAME` LIKE '%\_dmv' " &
                                                      "GROUP BY c.`TABLE_NAME`, t.`TABLE_COMMENT` HAVING COUNT(*) = 2 ORDER BY 1", pDataBase, pDataBase).Rows
            ' Counts with the same Pending_Criterion as the update, so the number shown is what
            ' validation would link at that moment.
            Dim li_Count As Integer = CInt(Sys_Get_Data("SELECT COUNT(*) FROM " & Sys_Table(pDataBase, ldr_Table(0).ToString) & " WHERE " & Pending_Criterion(pCriterion), pDate_Start.Date, pDate_Finish.Date).Rows(0)(0))

            ' Tables with no pending movement are left out; an empty table comment makes the table
            ' name serve as description.
            If li_Count > 0 Then ldt_Pending.Rows.Add(False, ldr_Table(0), IIf(ldr_Table(1).ToString.Length > 0, ldr_Table(1), ldr_Table(0)), li_Count)
        Next
        Return ldt_Pending
    End Function

    '// Issues a laudo for the pending movements of pTable in the period and returns its id (0 when
    '// there was none to validate)
    Public Shared Function Valid_Technical_Opinion(pDataBase As String, pTable As String, pDate_Start As Date, pDate_Finish As Date, pObservacao As String, Optional pCriterion As String = "") As Double
        ' Declared outside the lambda so the id set inside the transaction can be returned.
        Dim ldbl_Id_Laudo As Double = 0

        Sys_Transaction(Sub()
                            Dim li_Rows As Integer

                            ' The laudo is created first with quantidade 0 so that its id exists
                            ' to link the movements to.
                            Sys_Execute("INSERT INTO " & Sys_Table(pDataBase, "laudo") & " (`dt_laudo`, `tabela`, `quantidade`, `observacao`) VALUES (NOW(), ?, 0, ?)", pTable, pObservacao)
                            ' LAST_INSERT_ID on the same connection gives the id of the row just
                            ' inserted.
                            ldbl_Id_Laudo = CDbl(Sys_Get_Data("SELECT LAST_INSERT_ID()").Rows(0)(0))
                            ' Parameters follow the text: the laudo id for SET, then the start and
                            ' end dates for BETWEEN.
                            li_Rows = Sys_Execute("UPDATE " & Sys_Table(pDataBase, pTable) & " SET `id_laudo` = ? WHERE " & Pending_Criterion(pCriterion), ldbl_Id_Laudo, pDate_Start.Date, pDate_Finish.Date)

                            If li_Rows > 0 Then
                                ' quantidade becomes the rows linked; 7 movements updated gives 7.
                                Sys_Execute("UPDATE " & Sys_Table(pDataBase, "laudo") & " SET `quantidade` = ? WHERE `id` = ?", li_Rows, ldbl_Id_Laudo)
                            Else
                                ' With no movement linked the empty laudo is deleted in the same
                                ' transaction and 0 is returned.
                                Sys_Execute("DELETE FROM " & Sys_Table(pDataBase, "laudo") & " WHERE `id` = ?", ldbl_Id_Laudo)
                                ldbl_Id_Laudo = 0
                            End If
                        End Sub)
        Return ldbl_Id_Laudo
    End Function

    Private Shared Function Pending_Criterion(pCriterion As String) As String
        ' IFNULL makes both a null and a zero id_laudo count as pending; DATE() drops the time, so
        ' a movement late on the finishing day still falls in the period.
        Return "IFNULL(`id_laudo`, 0) = 0 AND `id_tipo_situacao_dmv` = 1 AND DATE(`dt_movimento`) BETWEEN ? AND ?" & IIf(pCriterion.Trim.Length > 0, " AND (" & pCriterion & ")", "").ToString
    End Function

End Class
