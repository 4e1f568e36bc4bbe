'// Audit history of a record (or of a whole table when the id is 0), read from table `auditoria` of the
'// database: auditoria(id, tabela, id_registro, operacao, dados, id_usuario, ds_usuario, data_hora).
Imports System.Windows.Forms

Public Class Frm_Visualiza_Auditoria
    Inherits Form

    Public Sub New(pDataBase As String, pTable As String, pId As Double)
        Dim ldgv As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
        Dim lstr_Table = pTable.Replace("`", "").Trim.ToLower
        Text = "Auditoria - " & lstr_Table & IIf(pId > 0, " - registro " & pId, "")
        Size = New Size(900, 500)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(ldgv)
        Dim lrs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult_Parameters("SELECT `data_hora`, `operacao`, `id_registro`, `id_usuario`, `ds_usuario`, `dados` FROM " & Clas_MySQL.Table_Path("auditoria", pDataBase) &
                                              " WHERE `tabela` = ? AND (? = 0 OR `id_registro` = ?) ORDER BY `data_hora` DESC, `id` DESC", lrs, lstr_Table, pId, pId) Then
            ldgv.DataSource = lrs.ToDataTable
        ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
            MessageBox.Show(Clas_MySQL.Adodb_Connection.Errors(0).Description, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

End Class
