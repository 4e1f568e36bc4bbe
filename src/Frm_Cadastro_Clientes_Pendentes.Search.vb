Imports Falcon_Dic
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head


Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits System.Windows.Forms.Form

#Region " Search "

    ''' <summary>
    ''' Rebuilds the grid's contents from a query on the table matching the grid, then writes the
    ''' new row count to that grid's status label.
    ''' </summary>
    Private Sub Search(ByRef DataGridView_Owner As DataGridView, ByVal Criterion As String)

        ' The table name comes from the grid's name, so each grid reads its own table.
        Dim str_table_name As String = Normalize_Table_Name(DataGridView_Owner.Name)
        Dim str_fields_name As String = Mod_Search_Setting.Get_Columns_Name_Table_Name(str_table_name, Mod_Search_Setting.SS_All, "", False, False)

        ' Backticks are stripped from the database name before it is quoted. The table is aliased
        ' `pri`, so a criterion can refer to its columns. A blank criterion leaves out WHERE and
        ' returns every row.
        Dim str_sql_query As String = "" +
                                      "SELECT " + str_fields_name + " FROM `" + Integracao.BD_Falcon.Replace("`", "") + "`.`" + str_table_name + "` `pri` " &
                                      IIf(Criterion.Trim.Length > 0, " WHERE ", "") & Criterion


        ' The flag stays False while the grid is refilled and its count written, and is set back
        ' to True at the end.
        ibln_control_search = False

        Mod_DataGrid.Fill_DataGridView(str_sql_query, DataGridView_Owner)

        ' A grid that matches none of these names gets no count update.
        Select Case DataGridView_Owner.Name

            Case Dwg_Clientes_Pendentes.Name
                ' The "#0" format always shows at least one digit, so an empty grid shows "0".
                Sts_Clientes_Pendentes_Tssl_Rows_Count.Text = Format$(DataGridView_Owner.RowCount, "#0")

            Case Dwg_Clientes_Medidores_Pendentes.Name
                Sts_Clientes_Medidores_Pendentes_Tssl_Rows_Count.Text = Format$(DataGridView_Owner.RowCount, "#0")

            Case Dwg_Clientes_Pendentes_Desativacao.Name
                Sts_Clientes_Pendentes_Desativacao_Tssl_Rows_Count.Text = Format$(DataGridView_Owner.RowCount, "#0")

            Case Dwg_Clientes_Pendentes_Ligacao.Name
                Sts_Clientes_Pendentes_Ligacao_Tssl_Rows_Count.Text = Format$(DataGridView_Owner.RowCount, "#0")

            Case Dwg_Clientes_Pendentes_Troca.Name
                Sts_Clientes_Pendentes_Troca_Tssl_Rows_Count.Text = Format$(DataGridView_Owner.RowCount, "#0")

            Case Dwg_Clientes_Pendentes_Outros.Name
                Sts_Clientes_Pendentes_Outros_Tssl_Rows_Count.Text = Format$(DataGridView_Owner.RowCount, "#0")

            Case Dwg_Clientes_Ramal_Pendentes.Name
                Sts_Clientes_Ramal_Pendentes_Tssl_Rows_Count.Text = Format$(DataGridView_Owner.RowCount, "#0")

        End Select

        ibln_control_search = True

    End Sub

#End Region

End Class
