'//*************************************************************************************************
'// Reorders a grid's columns and chooses which are shown: the list is in display order, ticked
'// columns are visible; OK applies the order and the ticks to the grid.
'//*************************************************************************************************
Public Class Frm_Reorder_DataGridView
    Inherits Form

    ''' <summary>
    ''' The grid being rearranged; the list items are its own DataGridViewColumn objects, so Apply
    ''' writes straight onto them.
    ''' </summary>
    Private ReadOnly idwg_Grid As DataGridView
    ''' <summary>
    ''' DisplayMember shows each item by its HeaderText, while the item itself stays the column
    ''' object that Apply casts back.
    ''' </summary>
    Private ReadOnly iclb_Columns As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True, .DisplayMember = "HeaderText"}

    Public Sub New(pDataGridView As DataGridView)
        Dim lflp_Buttons As New FlowLayoutPanel With {.Dock = DockStyle.Right, .FlowDirection = FlowDirection.TopDown, .Width = 100}
        Dim lbtn_Up As New Button With {.Text = "Subir"}
        Dim lbtn_Down As New Button With {.Text = "Descer"}
        Dim lbtn_Ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
        Dim lbtn_Cancel As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

        idwg_Grid = pDataGridView
        Text = "Organizar colunas"
        Size = New Size(380, 420)
        StartPosition = FormStartPosition.CenterParent
        AcceptButton = lbtn_Ok
        CancelButton = lbtn_Cancel

        ' Items are added in DisplayIndex order rather than collection order, so the list starts
        ' as the user sees the grid now; each tick starts from the column's Visible.
        For Each ldgc_Column As DataGridViewColumn In pDataGridView.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex)
            iclb_Columns.Items.Add(ldgc_Column, ldgc_Column.Visible)
        Next

        AddHandler lbtn_Up.Click, Sub() Move_Item(-1)
        AddHandler lbtn_Down.Click, Sub() Move_Item(1)
        AddHandler lbtn_Ok.Click, AddressOf Apply
        lflp_Buttons.Controls.AddRange({lbtn_Up, lbtn_Down, lbtn_Ok, lbtn_Cancel})
        Controls.Add(iclb_Columns)
        Controls.Add(lflp_Buttons)
    End Sub

    Private Sub Move_Item(pStep As Integer)
        Dim li_Index As Integer = iclb_Columns.SelectedIndex
        Dim li_Target As Integer = li_Index + pStep

        ' Nothing happens with no selection, when moving the first item up or when moving the last
        ' item down.
        If li_Index < 0 OrElse li_Target < 0 OrElse li_Target >= iclb_Columns.Items.Count Then Exit Sub

        Dim lobj_Item As Object = iclb_Columns.Items(li_Index)
        ' The tick is read before RemoveAt because removing the item drops its checked state; it
        ' is set again at the new index.
        Dim lbln_Checked As Boolean = iclb_Columns.GetItemChecked(li_Index)

        iclb_Columns.Items.RemoveAt(li_Index)
        iclb_Columns.Items.Insert(li_Target, lobj_Item)
        iclb_Columns.SetItemChecked(li_Target, lbln_Checked)
        ' Reselecting the moved item lets repeated clicks keep moving the same column.
        iclb_Columns.SelectedIndex = li_Target
    End Sub

    Private Sub Apply(sender As Object, e As EventArgs)
        For li_Index As Integer = 0 To iclb_Columns.Items.Count - 1
            With CType(iclb_Columns.Items(li_Index), DataGridViewColumn)
                ' The list position becomes the DisplayIndex, so the third item gets 2, and the
                ' tick becomes Visible.
                .DisplayIndex = li_Index
                .Visible = iclb_Columns.GetItemChecked(li_Index)
            End With
        Next
    End Sub

End Class
