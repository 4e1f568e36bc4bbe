'//*************************************************************************************************
'// Filter on one column of a grid, shown at the mouse. On OK, Filter_Query holds the SQL condition
'// (e.g. "`zona` >= 3") that the owner ANDs into its grid's WHERE, and idwg_owner the grid.
'//*************************************************************************************************
Imports System.Globalization

Public Class Frm_Filters_DataGridView
    Inherits Form

    ''' <summary>
    ''' This holds Confirm's latest result, and it is never empty when the dialog closes with OK.
    ''' </summary>
    Public Property Filter_Query As String = String.Empty
    Public Property idwg_owner As DataGridView

    Private ReadOnly istr_Column As String
    Private ReadOnly ityp_Column As Type
    Private ReadOnly icbx_Operator As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 110}
    Private ReadOnly itxt_Value As New TextBox With {.Width = 180}

    ''' <summary>
    ''' Order matters: Build_Filter_Query accepts only the first six as comparison operators
    ''' (Take(6)), and it matches the two text operators by these exact labels.
    ''' </summary>
    Private Shared ReadOnly Operators() As String = {"=", "<>", ">", ">=", "<", "<=", "Contém", "Começa com"}

    Public Sub New(pDataGridView As DataGridView, pColumn_Index As Integer, pPosition As Point, pColumn_Type As Type)
        Dim lflp_Line As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoSize = True}
        Dim lbtn_Ok As New Button With {.Text = "Filtrar"}
        Dim lbtn_Cancel As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

        idwg_owner = pDataGridView
        With pDataGridView.Columns(pColumn_Index)
            ' A bound column is filtered by its data field, and an unbound one by its grid name.
            istr_Column = IIf(.DataPropertyName.Length > 0, .DataPropertyName, .Name).ToString
            Text = "Filtrar: " & .HeaderText
        End With
        ityp_Column = pColumn_Type
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.Manual
        Location = pPosition
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        AcceptButton = lbtn_Ok
        CancelButton = lbtn_Cancel

        icbx_Operator.Items.AddRange(Operators)
        icbx_Operator.SelectedIndex = 0
        AddHandler lbtn_Ok.Click, AddressOf Confirm
        lflp_Line.Controls.AddRange({icbx_Operator, itxt_Value, lbtn_Ok, lbtn_Cancel})
        Controls.Add(lflp_Line)
    End Sub

    Private Sub Confirm(sender As Object, e As EventArgs)
        Filter_Query = Build_Filter_Query(istr_Column, ityp_Column, icbx_Operator.Text, itxt_Value.Text)

        ' An empty condition keeps the window open and puts focus back in the value box.
        If Filter_Query.Length = 0 Then
            MessageBox.Show("Valor inválido para esta coluna!", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            itxt_Value.Select()
        Else
            DialogResult = DialogResult.OK
        End If
    End Sub

    '// The SQL condition for a column of the given type; "" when the value does not suit the type.
    '// Numbers and dates are written invariantly, text is quoted and escaped.
    Public Shared Function Build_Filter_Query(pColumn As String, pColumn_Type As Type, pOperator As String, pValue As String) As String
        Dim lstr_Column As String = "`" & pColumn.Replace("`", "") & "`"
        ' Backslashes and single quotes are both doubled, so O'Brien becomes 'O''Brien'.
        Dim lstr_Text As String = "'" & pValue.Replace("\", "\\").Replace("'", "''") & "'"
        Dim ltc_Code As TypeCode = Type.GetTypeCode(pColumn_Type)

        Select Case pOperator
            Case "Contém"
                ' LIKE ignores the column type: the quoted text loses its outer quotes and gains %
                ' wildcards, so Contém ab gives `col` LIKE '%ab%'. Trim also drops any quotes the
                ' value itself has at its ends, and a % or _ that the user types still acts as a
                ' wildcard.
                Return lstr_Column & " LIKE '%" & lstr_Text.Trim("'"c) & "%'"
            Case "Começa com"
                Return lstr_Column & " LIKE '" & lstr_Text.Trim("'"c) & "%'"
        End Select

        ' Any other operator text returns "", which Confirm reports as an invalid value.
        If Not Operators.Take(6).Contains(pOperator) Then Return ""

        Select Case ltc_Code
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                 TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                If Not IsNumeric(pValue) Then Return ""
                ' CDbl parses the value in the current culture, and the number is then written
                ' with a point, so 3,5 under a comma culture becomes 3.5.
                Return lstr_Column & " " & pOperator & " " & CDbl(pValue).ToString(CultureInfo.InvariantCulture)
            Case TypeCode.DateTime
                If Not IsDate(pValue) Then Return ""
                ' Only the date part is compared, so = matches every time within that day.
                Return "DATE(" & lstr_Column & ") " & pOperator & " '" & CDate(pValue).ToString("yyyy-MM-dd") & "'"
            Case TypeCode.Boolean
                ' Any text not in the list counts as false, so this case never returns "".
                Return lstr_Column & " " & pOperator & " " & IIf({"1", "s", "sim", "true", "verdadeiro"}.Contains(pValue.Trim.ToLower), "1", "0").ToString
            Case Else
                ' Strings, chars and any other type are compared as quoted, escaped text.
                Return lstr_Column & " " & pOperator & " " & lstr_Text
        End Select
    End Function

End Class
