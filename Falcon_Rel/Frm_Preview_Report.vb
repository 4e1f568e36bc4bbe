'//*************************************************************************************************
'// Stand-in for the report engine's preview: shows the report's data read-only (one tab per table)
'// and saves it as CSV or HTML. It is a plain renderer, not the original report layout.
'//*************************************************************************************************
Imports System.IO
Imports System.Text

''' <summary>
''' Shows a set of data tables read-only, one tab per table, and saves all of them to a single CSV
''' or HTML file. The constructor keeps the title and tables in fields, builds each tab with a grid
''' bound to its table, and wires the two save buttons to Save_As with the matching writer. Save_As
''' asks for a path, using the title as the default name, and hands it to Write_Csv or Write_Html.
''' Each writer walks the tables in order and writes the file as UTF-8. Close is the form's Cancel
''' button, so Escape also closes it.
''' </summary>
Friend Class Frm_Preview_Report
    Inherits Form

    ''' <summary>
    ''' The title serves as the window caption, the HTML title and heading, and the default file
    ''' name.
    ''' </summary>
    Private ReadOnly istr_Title As String
    Private ReadOnly idt_Data() As DataTable

    Public Sub New(pTitle As String, pData() As DataTable)
        Dim ltab_Pages As New TabControl With {.Dock = DockStyle.Fill}
        Dim lflp_Buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        Dim lbtn_Close As New Button With {.Text = "Fechar", .AutoSize = True, .DialogResult = DialogResult.Cancel}
        Dim lbtn_Html As New Button With {.Text = "Salvar HTML", .AutoSize = True}
        Dim lbtn_Csv As New Button With {.Text = "Salvar CSV", .AutoSize = True}

        istr_Title = pTitle
        idt_Data = pData
        Text = pTitle
        Size = New Size(900, 600)
        StartPosition = FormStartPosition.CenterParent
        CancelButton = lbtn_Close

        For Each ldt_Table As DataTable In pData
            ' The caption is the table name, or the report title when the name is empty, plus the
            ' row count: a table "laudo" with 3 rows gives "laudo (3)".
            Dim ltpg_Page As New TabPage(IIf(ldt_Table.TableName.Length > 0, ldt_Table.TableName, pTitle).ToString & " (" & ldt_Table.Rows.Count & ")")

            ' Adding and deleting rows are turned off, so the grid shows exactly the table's rows.
            ltpg_Page.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .DataSource = ldt_Table, .ReadOnly = True, .AllowUserToAddRows = False,
                                                          .AllowUserToDeleteRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells})
            ltab_Pages.TabPages.Add(ltpg_Page)
        Next

        AddHandler lbtn_Csv.Click, Sub() Save_As("CSV (*.csv)|*.csv", AddressOf Write_Csv)
        AddHandler lbtn_Html.Click, Sub() Save_As("HTML (*.html)|*.html", AddressOf Write_Html)
        lflp_Buttons.Controls.AddRange({lbtn_Close, lbtn_Html, lbtn_Csv})
        Controls.Add(ltab_Pages)
        Controls.Add(lflp_Buttons)
    End Sub

    Private Sub Save_As(pFilter As String, pWriter As Action(Of String))
        Using ldlg_Save As New SaveFileDialog With {.Filter = pFilter, .FileName = istr_Title}
            ' The writer runs only on OK, so cancelling the dialog writes nothing.
            If ldlg_Save.ShowDialog(Me) = DialogResult.OK Then pWriter(ldlg_Save.FileName)
        End Using
    End Sub

#Region "Gravação"

    '// One block per table: its name, the header and the rows; ';' separated, quoted when needed
    Private Sub Write_Csv(pFile As String)
        Dim lsb_Text As New StringBuilder

        For Each ldt_Table As DataTable In idt_Data
            lsb_Text.AppendLine(Csv_Field(ldt_Table.TableName))
            lsb_Text.AppendLine(String.Join(";", ldt_Table.Columns.Cast(Of DataColumn).Select(Function(c) Csv_Field(c.ColumnName))))
            For Each ldr_Row As DataRow In ldt_Table.Rows
                ' Convert.ToString turns DBNull into empty text, so null values become empty
                ' fields.
                lsb_Text.AppendLine(String.Join(";", ldr_Row.ItemArray.Select(Function(v) Csv_Field(Convert.ToString(v)))))
            Next
            ' This blank line separates one table's block from the next.
            lsb_Text.AppendLine()
        Next
        File.WriteAllText(pFile, lsb_Text.ToString, Encoding.UTF8)
    End Sub

    Private Shared Function Csv_Field(pValue As String) As String
        ' A field with no ';', quote or line break passes unchanged. Any other field is wrapped in
        ' quotes with its inner quotes doubled, so a"b;c becomes "a""b;c".
        If pValue.IndexOfAny({";"c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return pValue
        Return """" & pValue.Replace("""", """""") & """"
    End Function

    Private Sub Write_Html(pFile As String)
        Dim lsb_Text As New StringBuilder

        lsb_Text.AppendLine("<!DOCTYPE html><html><head><meta charset=""utf-8""><title>" & Html(istr_Title) & "</title></head><body>")
        lsb_Text.AppendLine("<h1>" & Html(istr_Title) & "</h1>")
        For Each ldt_Table As DataTable In idt_Data
            lsb_Text.AppendLine("<h2>" & Html(ldt_Table.TableName) & "</h2><table border=""1"" cellspacing=""0""><tr>")
            For Each ldc_Column As DataColumn In ldt_Table.Columns
                lsb_Text.Append("<th>" & Html(ldc_Column.ColumnName) & "</th>")
            Next
            lsb_Text.AppendLine("</tr>")
            For Each ldr_Row As DataRow In ldt_Table.Rows
                ' Each cell's text is HTML-encoded, so markup characters in the data show as plain
                ' text.
                lsb_Text.AppendLine("<tr>" & String.Concat(ldr_Row.ItemArray.Select(Function(v) "<td>" & Html(Convert.ToString(v)) & "</td>")) & "</tr>")
            Next
            lsb_Text.AppendLine("</table>")
        Next
        lsb_Text.AppendLine("</body></html>")
        File.WriteAllText(pFile, lsb_Text.ToString, Encoding.UTF8)
    End Sub

    Private Shared Function Html(pValue As String) As String
        Return System.Net.WebUtility.HtmlEncode(pValue)
    End Function

#End Region

End Class
