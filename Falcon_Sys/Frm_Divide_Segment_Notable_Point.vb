'//*************************************************************************************************
'// Splits the owner's segment (Frm_Cadastro_Segmento_*: table from the form name, id from Txt_Id)
'// at a notable point: the segment ends at the point and a copy of it starts there and goes on to
'// the old second point. Writes the database; on OK the owner reloads its record.
'//*************************************************************************************************
Imports Falcon_Sup

Public Class Frm_Divide_Segment_Notable_Point
    Inherits Form

    Private ReadOnly itxt_Id_Ponto_Notavel As New TextBox With {.Width = 120}
    Private ReadOnly ilbl_Segment As New Label With {.AutoSize = True}

    Public Sub New()
        Dim lflp_Line As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .AutoSize = True, .Padding = New Padding(8)}
        Dim lflp_Buttons As New FlowLayoutPanel With {.AutoSize = True}
        Dim lbtn_Ok As New Button With {.Text = "Dividir"}
        Dim lbtn_Cancel As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

        Text = "Dividir segmento no ponto notável"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        AcceptButton = lbtn_Ok
        CancelButton = lbtn_Cancel

        AddHandler lbtn_Ok.Click, AddressOf Divide
        AddHandler Shown, Sub() ilbl_Segment.Text = "Segmento " & Sys_Owner_Number(Owner, "Txt_Id") & ": pontos notáveis " &
                                                     Sys_Owner_Number(Owner, "Txt_Id_Ponto_Notavel_1") & " - " & Sys_Owner_Number(Owner, "Txt_Id_Ponto_Notavel_2")
        lflp_Buttons.Controls.AddRange({lbtn_Ok, lbtn_Cancel})
        lflp_Line.Controls.AddRange({ilbl_Segment, New Label With {.Text = "Ponto notável da divisão:", .AutoSize = True}, itxt_Id_Ponto_Notavel, lflp_Buttons})
        Controls.Add(lflp_Line)
    End Sub

    Private Sub Divide(sender As Object, e As EventArgs)
        Dim ldbl_Id As Double = Sys_Owner_Number(Owner, "Txt_Id")
        Dim ldbl_Id_Point As Double = IIf(IsNumeric(itxt_Id_Ponto_Notavel.Text), itxt_Id_Ponto_Notavel.Text, 0)
        Dim lstr_Table As String = Owner.Name.Replace("Frm_Cadastro_", "").ToLower

        If ldbl_Id <= 0 OrElse ldbl_Id_Point <= 0 OrElse ldbl_Id_Point = Sys_Owner_Number(Owner, "Txt_Id_Ponto_Notavel_1") OrElse ldbl_Id_Point = Sys_Owner_Number(Owner, "Txt_Id_Ponto_Notavel_2") Then
            MessageBox.Show("Informe um ponto notável diferente dos pontos do segmento!", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Try
            If Divide_Segment(Clas_Main.Integracao.BD_Falcon, lstr_Table, ldbl_Id, ldbl_Id_Point) > 0 Then
                DialogResult = DialogResult.OK
            Else
                MessageBox.Show("Segmento ou ponto notável não encontrado!", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '// Splits segment pId of pTable at notable point pId_Point and returns the new segment's id (0 when
    '// the segment or the point does not exist). The old segment keeps point 1 and ends at the point;
    '// the new one (a copy) starts at the point and keeps point 2. The length is shared in proportion
    '// to the two parts' coordinates (half each when they are unknown). A _dlo row is split alike.
    Public Shared Function Divide_Segment(pDataBase As String, pTable As String, pId As Double, pId_Point As Double) As Double
        Dim ldt_Segment As DataTable = Sys_Get_Data("SELECT * FROM " & Sys_Table(pDataBase, pTable) & " WHERE `id` = ?", pId)
        Dim ldt_Point As DataTable = Sys_Get_Data("SELECT `sigla`, `descricao`, `d_nox`, `d_noy` FROM " & Sys_Table(pDataBase, "ponto_notavel") & " WHERE `id` = ?", pId_Point)
        Dim ldbl_New_Id As Double = 0

        If ldt_Segment.Rows.Count = 0 OrElse ldt_Point.Rows.Count = 0 Then Return 0

        Dim ldr_Seg As DataRow = ldt_Segment.Rows(0), ldr_Pnt As DataRow = ldt_Point.Rows(0)
        Dim ldbl_Px As Double = Val_Num(ldr_Pnt("d_nox")), ldbl_Py As Double = Val_Num(ldr_Pnt("d_noy"))
        Dim ldbl_D1 As Double = Math.Sqrt((ldbl_Px - Val_Col(ldr_Seg, "f_nox")) ^ 2 + (ldbl_Py - Val_Col(ldr_Seg, "f_noy")) ^ 2)
        Dim ldbl_D2 As Double = Math.Sqrt((Val_Col(ldr_Seg, "s_nox") - ldbl_Px) ^ 2 + (Val_Col(ldr_Seg, "s_noy") - ldbl_Py) ^ 2)
        Dim ldbl_Part As Double = IIf(ldbl_D1 + ldbl_D2 > 0, ldbl_D1 / (ldbl_D1 + ldbl_D2), 0.5)
        Dim ldbl_Length As Double = Val_Col(ldr_Seg, "vl_comprimento")
        Dim lstr_Dlo As String = pTable & "_dlo"
        Dim lbln_Dlo As Boolean = Sys_Get_Data("SELECT 1 FROM information_schema.`TABLES` WHERE `TABLE_SCHEMA` = IF(? = '', DATABASE(), ?) AND `TABLE_NAME` = ?", pDataBase, pDataBase, lstr_Dlo).Rows.Count > 0

        Sys_Transaction(Sub()
                            ldbl_New_Id = Copy_Row(pDataBase, pTable, ldt_Segment, pId, 0)
                            Set_End(pDataBase, pTable, ldt_Segment, pId, "2", "s", ldr_Pnt, pId_Point, ldbl_Length * ldbl_Part)
                            Set_End(pDataBase, pTable, ldt_Segment, ldbl_New_Id, "1", "f", ldr_Pnt, pId_Point, ldbl_Length * (1 - ldbl_Part))

                            If lbln_Dlo Then
                                Dim ldt_Dlo As DataTable = Sys_Get_Data("SELECT * FROM " & Sys_Table(pDataBase, lstr_Dlo) & " WHERE `id` = ?", pId)

                                If ldt_Dlo.Rows.Count > 0 Then
                                    Copy_Row(pDataBase, lstr_Dlo, ldt_Dlo, pId, ldbl_New_Id)
                                    Set_End(pDataBase, lstr_Dlo, ldt_Dlo, pId, "2", "s", ldr_Pnt, pId_Point, Nothing)
                                    Set_End(pDataBase, lstr_Dlo, ldt_Dlo, ldbl_New_Id, "1", "f", ldr_Pnt, pId_Point, Nothing)
                                End If
                            End If
                        End Sub)
        Return ldbl_New_Id
    End Function

    '// Copies row pId (all columns but id) into a new row: id pNew_Id, or a new auto id when 0
    Private Shared Function Copy_Row(pDataBase As String, pTable As String, pColumns As DataTable, pId As Double, pNew_Id As Double) As Double
        Dim lstr_Columns As String = String.Join(", ", pColumns.Columns.Cast(Of DataColumn).Where(Function(c) c.ColumnName.ToLower <> "id").Select(Function(c) "`" & c.ColumnName & "`"))

        If pNew_Id > 0 Then
            Sys_Execute("INSERT INTO " & Sys_Table(pDataBase, pTable) & " (`id`, " & lstr_Columns & ") SELECT ?, " & lstr_Columns & " FROM " & Sys_Table(pDataBase, pTable) & " WHERE `id` = ?", pNew_Id, pId)
            Return pNew_Id
        End If
        Sys_Execute("INSERT INTO " & Sys_Table(pDataBase, pTable) & " (" & lstr_Columns & ") SELECT " & lstr_Columns & " FROM " & Sys_Table(pDataBase, pTable) & " WHERE `id` = ?", pId)
        Return CDbl(Sys_Get_Data("SELECT LAST_INSERT_ID()").Rows(0)(0))
    End Function

    '// Moves end pEnd ("1" first / "2" second) of row pId to the point: its id, sigla, description and
    '// the f_/s_ coordinates, plus the length when given. Only the columns the table has are set.
    Private Shared Sub Set_End(pDataBase As String, pTable As String, pColumns As DataTable, pId As Double, pEnd As String, pXY As String, pPoint As DataRow, pId_Point As Double, pLength As Object)
        Dim lstr_Sets As New List(Of String), lobj_Values As New List(Of Object)
        Dim lobj_Pairs As Object(,) = {{"id_ponto_notavel_" & pEnd, pId_Point}, {"sg_ponto_notavel_" & pEnd, pPoint("sigla")}, {"ds_ponto_notavel_" & pEnd, pPoint("descricao")},
                                       {pXY & "_nox", pPoint("d_nox")}, {pXY & "_noy", pPoint("d_noy")}, {"vl_comprimento", pLength}}

        For li_Pair As Integer = 0 To lobj_Pairs.GetUpperBound(0)
            If pColumns.Columns.Contains(lobj_Pairs(li_Pair, 0).ToString) AndAlso lobj_Pairs(li_Pair, 1) IsNot Nothing Then
                lstr_Sets.Add("`" & lobj_Pairs(li_Pair, 0).ToString & "` = ?")
                lobj_Values.Add(lobj_Pairs(li_Pair, 1))
            End If
        Next
        lobj_Values.Add(pId)
        Sys_Execute("UPDATE " & Sys_Table(pDataBase, pTable) & " SET " & String.Join(", ", lstr_Sets) & " WHERE `id` = ?", lobj_Values.ToArray)
    End Sub

    Private Shared Function Val_Col(pRow As DataRow, pColumn As String) As Double
        Return If(pRow.Table.Columns.Contains(pColumn), Val_Num(pRow(pColumn)), 0)
    End Function

    Private Shared Function Val_Num(pValue As Object) As Double
        Return IIf(IsDBNull(pValue) OrElse Not IsNumeric(pValue), 0, pValue)
    End Function

End Class
