'//*************************************************************************************************
'// Picks the warehouse withdrawal (out_warehouse in BD_Almox) of a service order. On OK the choice is
'// written into the owner's Txt_Id_Saida_Almox / Txt_Ds_Saida_Almox, which the owner reads back.
'//*************************************************************************************************
Imports Falcon_Sup

Public Class Frm_Seleciona_Saida_Almox
    Inherits Form

    ''' <summary>
    ''' Read-only, single, full-row selection, so Confirm can take SelectedRows(0) as the one chosen
    ''' withdrawal.
    ''' </summary>
    Private ReadOnly idwg_Saidas As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .MultiSelect = False,
                                                             .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    ''' <summary>
    ''' The withdrawal id the owner already has; Select_Current compares each row's id with it.
    ''' </summary>
    Private ReadOnly idbl_Id_Saida_Almox As Double

    Public Sub New(pId_Os As Double, pId_Sub_Os As Integer, pId_Sequencia_Os As Double, pId_Saida_Almox As Double, pDs_Saida_Almox As String)
        Dim lflp_Buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        Dim lbtn_Ok As New Button With {.Text = "Confirmar"}
        Dim lbtn_Cancel As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

        idbl_Id_Saida_Almox = pId_Saida_Almox
        ' With pId_Os 150, pId_Sub_Os 1 and pDs_Saida_Almox "X" the title ends "OS 150/1 - atual:
        ' X"; the suffix is left out when the description is blank, which must not be Nothing
        ' because Trim is called on it.
        Text = "Saída de almoxarifado - OS " & pId_Os & "/" & pId_Sub_Os & IIf(pDs_Saida_Almox.Trim.Length > 0, " - atual: " & pDs_Saida_Almox, "").ToString
        Size = New Size(640, 360)
        StartPosition = FormStartPosition.CenterParent
        AcceptButton = lbtn_Ok
        CancelButton = lbtn_Cancel

        ' The list is filtered only by the sequence; the order and sub-order numbers appear only
        ' in the title.
        idwg_Saidas.DataSource = Get_Saidas_Almox(Clas_Main.Integracao.BD_Almox, pId_Sequencia_Os)
        AddHandler lbtn_Ok.Click, AddressOf Confirm
        ' A double-click confirms through the same checks as the button.
        AddHandler idwg_Saidas.CellDoubleClick, AddressOf Confirm
        ' Preselection runs once the form is shown, after the grid has been filled from its
        ' DataSource.
        AddHandler Shown, AddressOf Select_Current
        lflp_Buttons.Controls.AddRange({lbtn_Cancel, lbtn_Ok})
        Controls.Add(idwg_Saidas)
        Controls.Add(lflp_Buttons)
    End Sub

    '// The withdrawal headers (out_warehouse in BD_Almox, as Set_Dmv_Requisicao_Almoxarifado reads them) of the
    '// order's sequence, newest first
    Private Shared Function Get_Saidas_Almox(pDataBase As String, pId_Sequencia_Os As Double) As DataTable
        ' The sequence goes in as a parameter; with an empty pDataBase, Sys_Table gives the bare
        ' `out_warehouse` name.
        Return Sys_Get_Data("SELECT * FROM " & Sys_Table(pDataBase, "out_warehouse") & " WHERE `sequencia_os` = ? ORDER BY `id` DESC", pId_Sequencia_Os)
    End Function

    '// Starts on the owner's current withdrawal when it is in the list
    Private Sub Select_Current(sender As Object, e As EventArgs)
        For Each ldgr_Row As DataGridViewRow In idwg_Saidas.Rows
            ' Every row's Selected is assigned, so only a matching row stays selected; with no
            ' match no row is selected. Each row's id must be numeric for CDbl.
            ldgr_Row.Selected = (CDbl(ldgr_Row.Cells("id").Value) = idbl_Id_Saida_Almox)
        Next
    End Sub

    Private Sub Confirm(sender As Object, e As EventArgs)
        ' The form stays open both when nothing is selected and when there is no owner to write
        ' into.
        If idwg_Saidas.SelectedRows.Count = 0 OrElse Owner Is Nothing Then
            MessageBox.Show("Selecione uma saída de almoxarifado!", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        With idwg_Saidas.SelectedRows(0)
            ' The id and description go into the owner's controls of these names; if none exist,
            ' Sys_Set_Owner_Text finds nothing and writes nothing.
            Sys_Set_Owner_Text(Owner, "Txt_Id_Saida_Almox", .Cells("id").Value.ToString)
            Sys_Set_Owner_Text(Owner, "Txt_Ds_Saida_Almox", .Cells("descricao").Value.ToString)
        End With
        ' Setting DialogResult closes the window when it was opened with ShowDialog.
        DialogResult = DialogResult.OK
    End Sub

End Class
