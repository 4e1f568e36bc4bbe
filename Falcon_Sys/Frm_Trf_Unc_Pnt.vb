'//*************************************************************************************************
'// Transfers consumer units (Frm_Trf_Unc_Pnt) or lighting points (Frm_Trf_Pip_Pnt) of a notable
'// point to another notable point: lists the items of the origin, and moves the ticked ones
'// (id_ponto_notavel with its sigla and description, in <table> and <table>_dlo) to the destination.
'//*************************************************************************************************
Imports Falcon_Sup

Public Class Frm_Trf_Unc_Pnt
    Inherits Form

    ''' <summary>
    ''' Base table of the items (un_consumidor here, ponto_iluminacao in the subclass);
    ''' Transfer_Notable_Point also derives the &lt;table&gt;_dlo name from it.
    ''' </summary>
    Private ReadOnly istr_Table As String
    ''' <summary>
    ''' SQL text added as is to the item query.
    ''' </summary>
    Private ReadOnly istr_Criterion As String
    Private ReadOnly idbl_Id_Ponto_Notavel As Double
    ''' <summary>
    ''' The grid as a whole is editable; Load_Items leaves only the transferir column writable.
    ''' </summary>
    Private ReadOnly idwg_Items As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Private ReadOnly itxt_Destination As New TextBox With {.Width = 100}

    '// pCriterion: optional extra condition on the items (ANDed)
    Public Sub New(pCriterion As String, pId_Ponto_Notavel As Double)
        ' Fixes title and table for consumer units; the protected constructor lets the subclass
        ' pass its own.
        Me.New(pCriterion, pId_Ponto_Notavel, "Transferir unidades consumidoras", "un_consumidor")
    End Sub

    Protected Sub New(pCriterion As String, pId_Ponto_Notavel As Double, pTitle As String, pTable As String)
        Dim lflp_Bottom As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36}
        Dim lbtn_Transfer As New Button With {.Text = "Transferir"}
        Dim lbtn_Close As New Button With {.Text = "Fechar"}

        istr_Table = pTable
        istr_Criterion = pCriterion
        idbl_Id_Ponto_Notavel = pId_Ponto_Notavel
        Text = pTitle & " do ponto notável " & pId_Ponto_Notavel
        Size = New Size(560, 400)
        StartPosition = FormStartPosition.CenterParent

        ' Items are read on Load, each time the window is loaded.
        AddHandler Load, Sub() Load_Items()
        AddHandler lbtn_Transfer.Click, AddressOf Transfer
        AddHandler lbtn_Close.Click, Sub() Close()
        lflp_Bottom.Controls.AddRange({New Label With {.Text = "Ponto notável de destino:", .AutoSize = True, .Anchor = AnchorStyles.Left}, itxt_Destination, lbtn_Transfer, lbtn_Close})
        Controls.Add(idwg_Items)
        Controls.Add(lflp_Bottom)
    End Sub

    Private Sub Load_Items()
        Dim ldt_Items As DataTable = Get_Items_Notable_Point(Clas_Main.Integracao.BD_Falcon, istr_Table, idbl_Id_Ponto_Notavel, istr_Criterion)

        ' An extra Boolean column is placed first and set to False on every row, so the tick is
        ' shown first and CBool in Transfer never meets a null.
        ldt_Items.Columns.Add("transferir", GetType(Boolean)).SetOrdinal(0)
        For Each ldr_Row As DataRow In ldt_Items.Rows
            ldr_Row("transferir") = False
        Next
        idwg_Items.DataSource = ldt_Items
        For Each ldgc_Column As DataGridViewColumn In idwg_Items.Columns
            ' Every column but the tick is read-only, so only the choice of items can be changed.
            ldgc_Column.ReadOnly = ldgc_Column.Name <> "transferir"
        Next
    End Sub

    Private Sub Transfer(sender As Object, e As EventArgs)
        ' Empty or non-numeric text gives 0, which the check below rejects; "12" gives 12.
        Dim ldbl_Destination As Double = IIf(IsNumeric(itxt_Destination.Text), itxt_Destination.Text, 0)
        Dim lobj_Ids As Object()

        ' Commits a tick still in edit, otherwise the last clicked box may not yet be in its cell
        ' value.
        idwg_Items.EndEdit()
        ' The ids of the ticked rows, in grid order; they become the IN list of the update.
        lobj_Ids = idwg_Items.Rows.Cast(Of DataGridViewRow).Where(Function(r) CBool(r.Cells("transferir").Value)).Select(Function(r) r.Cells("id").Value).ToArray

        ' Refuses when nothing is ticked, the destination is zero or negative, or it equals the
        ' origin.
        If lobj_Ids.Length = 0 OrElse ldbl_Destination <= 0 OrElse ldbl_Destination = idbl_Id_Ponto_Notavel Then
            MessageBox.Show("Marque os itens e informe outro ponto notável de destino!", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Try
            ' The count shown is the rows changed in the main table, as Transfer_Notable_Point
            ' returns it; an exception is shown as an error instead.
            MessageBox.Show(Transfer_Notable_Point(Clas_Main.Integracao.BD_Falcon, istr_Table, idbl_Id_Ponto_Notavel, ldbl_Destination, lobj_Ids) & " item(ns) transferido(s).", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Reloads even after an error, so moved items leave the list and all ticks are cleared.
        Load_Items()
    End Sub

    Private Shared Function Get_Items_Notable_Point(pDataBase As String, pTable As String, pId_Ponto_Notavel As Double, Optional pCriterion As String = "") As DataTable
        ' The origin is a parameter; pCriterion is joined into the text inside parentheses.
        Return Sys_Get_Data("SELECT a.`id`, a.`descricao` FROM " & Sys_Table(pDataBase, pTable) & " a " &
                            "WHERE a.`id_ponto_notavel` = ?" & IIf(pCriterion.Trim.Length > 0, " AND (" & pCriterion & ")", "").ToString & " ORDER BY a.`id`", pId_Ponto_Notavel)
    End Function

    '// Moves items pIds from notable point pId_Origin to pId_Destination; returns how many moved
    '// (none when the destination does not exist)
    Private Shared Function Transfer_Notable_Point(pDataBase As String, pTable As String, pId_Origin As Double, pId_Destination As Double, pIds As Object()) As Integer
        ' Values follow the placeholders: destination for the join, origin for the WHERE, then one
        ' per id; ids {5, 9}, destination 20 and origin 10 give {20, 10, 5, 9} with IN (?,?).
        Dim lobj_Values As New List(Of Object) From {pId_Destination, pId_Origin}

        lobj_Values.AddRange(pIds)
        '//O cadastro e a sua cópia de localização (_dlo) passam juntos ao destino
        Dim lstr_Update As String = " b INNER JOIN " & Sys_Table(pDataBase, "ponto_notavel") & " p ON p.`id` = ? " &
                                    "SET b.`id_ponto_notavel` = p.`id`, b.`sg_ponto_notavel` = p.`sigla`, b.`ds_ponto_notavel` = p.`descricao` " &
                                    "WHERE b.`id_ponto_notavel` = ? AND b.`id` IN (" & String.Join(",", pIds.Select(Function(o) "?")) & ")"
        ' The _dlo copy is updated first with the same text and values; the WHERE on the origin
        ' means rows already moved are not matched again.
        Sys_Execute("UPDATE " & Sys_Table(pDataBase, pTable & "_dlo") & lstr_Update, lobj_Values.ToArray)
        Return Sys_Execute("UPDATE " & Sys_Table(pDataBase, pTable) & lstr_Update, lobj_Values.ToArray)
    End Function

End Class

''' <summary>
''' Same window and logic, with ponto_iluminacao and ponto_iluminacao_dlo as the tables.
''' </summary>
Public Class Frm_Trf_Pip_Pnt
    Inherits Frm_Trf_Unc_Pnt

    '// pCriterion: optional extra condition on the lighting points; pTitle: window title (default when empty)
    Public Sub New(pCriterion As String, pId_Ponto_Notavel As Double, pTitle As String)
        ' A blank pTitle gets the default title; pTitle must not be Nothing because Trim is called
        ' on it.
        MyBase.New(pCriterion, pId_Ponto_Notavel, IIf(pTitle.Trim.Length > 0, pTitle, "Transferir pontos de iluminação").ToString, "ponto_iluminacao")
    End Sub

End Class
