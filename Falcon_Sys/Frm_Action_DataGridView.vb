'//*************************************************************************************************
'// Column menu of a grid, shown at the mouse: sorts or hides the column, or asks for the reordering
'// window. ShowDialog gives OK for "reorder" and Yes for everything else (closing it included).
'//*************************************************************************************************
Imports System.ComponentModel

Public Class Frm_Action_DataGridView
    Inherits Form

    Private ReadOnly idwg_Grid As DataGridView
    Private ReadOnly iint_Column As Integer

    Public Sub New(pDataGridView As DataGridView, pColumn_Index As Integer, pPosition As Point)
        Dim lflp_Menu As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .AutoSize = True}

        idwg_Grid = pDataGridView
        iint_Column = pColumn_Index
        Text = pDataGridView.Columns(pColumn_Index).HeaderText
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.Manual
        Location = pPosition
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        KeyPreview = True

        lflp_Menu.Controls.Add(Menu_Button("Ordenar crescente", Sub() Sort_Column(ListSortDirection.Ascending)))
        lflp_Menu.Controls.Add(Menu_Button("Ordenar decrescente", Sub() Sort_Column(ListSortDirection.Descending)))
        lflp_Menu.Controls.Add(Menu_Button("Ocultar coluna", Sub() idwg_Grid.Columns(iint_Column).Visible = False))
        lflp_Menu.Controls.Add(Menu_Button("Organizar colunas...", Nothing))
        Controls.Add(lflp_Menu)
        AddHandler KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape Then Close()
    End Sub

    '// A button that runs pAction and closes with Yes; without an action it closes with OK (reorder)
    Private Function Menu_Button(pText As String, pAction As Action) As Button
        Dim lbtn_Item As New Button With {.Text = pText, .Width = 170, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft}

        AddHandler lbtn_Item.Click, Sub()
                                        If pAction IsNot Nothing Then pAction()
                                        DialogResult = IIf(pAction Is Nothing, DialogResult.OK, DialogResult.Yes)
                                    End Sub
        Return lbtn_Item
    End Function

    Private Sub Sort_Column(pDirection As ListSortDirection)
        idwg_Grid.Sort(idwg_Grid.Columns(iint_Column), pDirection)
    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        If DialogResult <> DialogResult.OK Then DialogResult = DialogResult.Yes
        MyBase.OnFormClosing(e)
    End Sub

End Class
