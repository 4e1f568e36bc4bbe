'//*************************************************************************************************
'// Generic search window (modeless, Show(owner)), set up through P0..P12 by modPesquisa: searches
'// P2 (a table, or a complete query when P12) by one of the P7 filter columns, shows the P6 columns
'// under the P5 captions/alignments and, when P8, returns the chosen row's value of column P10 by
'// calling the owner's method named in P1 (with P11 as second argument when it is given).
'//*************************************************************************************************
Public Class Frm_Pesquisa_Simples
    Inherits Form

    Public Property P0_Search_Window_Title As String = String.Empty
    Public Property P1_Origin_Method As String = String.Empty
    Public Property P2_Table_Name As String = String.Empty
    Public Property P3_Optional_Criterion As String = String.Empty
    Public Property P4_Order_By As String = String.Empty
    Public Property P5_Columns_Friend_Alignment As String(,)
    Public Property P6_Columns_Name As String()
    Public Property P7_Columns_Filter As String()
    Public Property P8_Return_Result As Boolean
    Public Property P9_Group_By As String = String.Empty
    Public Property P10_Return_Columns_Deal As Integer
    Public Property P11_Return_Second_Parameter As Object
    Public Property P12_Completed_Query As Boolean

    Private ReadOnly icbx_Filter As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 160}
    Private ReadOnly itxt_Value As New TextBox With {.Width = 260}
    Private ReadOnly idwg_Result As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .MultiSelect = False,
                                                             .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}

    Public Sub New()
        Dim lflp_Top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 34}
        Dim lbtn_Search As New Button With {.Text = "Pesquisar"}
        Dim lbtn_Select As New Button With {.Text = "Selecionar", .Dock = DockStyle.Bottom}

        Size = New Size(700, 450)
        StartPosition = FormStartPosition.CenterParent
        AcceptButton = lbtn_Search

        AddHandler Load, AddressOf Prepare
        AddHandler lbtn_Search.Click, Sub() Search()
        AddHandler lbtn_Select.Click, Sub() Return_Result()
        AddHandler idwg_Result.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then Return_Result()
        lflp_Top.Controls.AddRange({icbx_Filter, itxt_Value, lbtn_Search})
        Controls.Add(idwg_Result)
        Controls.Add(lflp_Top)
        Controls.Add(lbtn_Select)
    End Sub

    '// Filter list: the caption of each P7 column (the P5 caption at the same index in P6)
    Private Sub Prepare(sender As Object, e As EventArgs)
        Text = P0_Search_Window_Title
        For Each lstr_Filter As String In P7_Columns_Filter
            icbx_Filter.Items.Add(Column_Caption(lstr_Filter))
        Next
        If icbx_Filter.Items.Count > 0 Then icbx_Filter.SelectedIndex = 0
        Search()
    End Sub

    Private Function Column_Caption(pColumn As String) As String
        Dim li_Index As Integer = Array.IndexOf(P6_Columns_Name, pColumn)
        Return IIf(li_Index >= 0 AndAlso P5_Columns_Friend_Alignment IsNot Nothing AndAlso li_Index <= P5_Columns_Friend_Alignment.GetUpperBound(0), P5_Columns_Friend_Alignment(li_Index, 0), pColumn.Replace("`", "")).ToString
    End Function

    Private Sub Search()
        Dim lstr_Filter As String = IIf(icbx_Filter.SelectedIndex >= 0 AndAlso itxt_Value.Text.Trim.Length > 0, P7_Columns_Filter(Math.Max(icbx_Filter.SelectedIndex, 0)), "").ToString

        idwg_Result.DataSource = Sys_Get_Data(Build_Query(lstr_Filter), "%" & itxt_Value.Text.Trim & "%")
        For li_Column As Integer = 0 To idwg_Result.Columns.Count - 1
            If P5_Columns_Friend_Alignment IsNot Nothing AndAlso li_Column <= P5_Columns_Friend_Alignment.GetUpperBound(0) Then
                idwg_Result.Columns(li_Column).HeaderText = P5_Columns_Friend_Alignment(li_Column, 0)
                idwg_Result.Columns(li_Column).DefaultCellStyle.Alignment = Select_Alignment(P5_Columns_Friend_Alignment(li_Column, 1))
            End If
        Next
    End Sub

    '// SELECT P6 FROM P2 (or from the complete query P12) WHERE P3 AND filter LIKE ? GROUP BY P9 ORDER BY P4;
    '// the LIKE value is always the one parameter (an always-true "? IS NOT NULL" without a filter)
    Private Function Build_Query(pFilter_Column As String) As String
        Dim lstr_Where As New List(Of String)

        If P3_Optional_Criterion.Trim.Length > 0 Then lstr_Where.Add("(" & P3_Optional_Criterion & ")")
        lstr_Where.Add(IIf(pFilter_Column.Length > 0, pFilter_Column & " LIKE ?", "? IS NOT NULL").ToString)

        Return "SELECT " & String.Join(", ", P6_Columns_Name) & " FROM " & IIf(P12_Completed_Query, "(" & P2_Table_Name & ") `q`", P2_Table_Name).ToString &
               " WHERE " & String.Join(" AND ", lstr_Where) &
               IIf(P9_Group_By.Trim.Length > 0, " GROUP BY " & P9_Group_By, "").ToString &
               IIf(P4_Order_By.Trim.Length > 0, " ORDER BY " & P4_Order_By, " ORDER BY 1").ToString
    End Function

    Private Shared Function Select_Alignment(pCode As String) As DataGridViewContentAlignment
        Select Case pCode.ToUpper
            Case "D" : Return DataGridViewContentAlignment.MiddleRight
            Case "C" : Return DataGridViewContentAlignment.MiddleCenter
            Case Else : Return DataGridViewContentAlignment.MiddleLeft
        End Select
    End Function

    Private Sub Return_Result()
        If idwg_Result.SelectedRows.Count = 0 Then Exit Sub

        If P8_Return_Result AndAlso Owner IsNot Nothing AndAlso P1_Origin_Method.Trim.Length > 0 Then
            Dim lobj_Value As Object = idwg_Result.SelectedRows(0).Cells(P10_Return_Columns_Deal).Value

            If P11_Return_Second_Parameter Is Nothing Then
                CallByName(Owner, P1_Origin_Method, CallType.Method, lobj_Value)
            Else
                CallByName(Owner, P1_Origin_Method, CallType.Method, lobj_Value, P11_Return_Second_Parameter)
            End If
        End If
        Close()
    End Sub

End Class
