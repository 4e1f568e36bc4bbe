' Handles reversing equipment movements listed in this form's grids, plus the checks and dialogs
' around that reversal. Reverse_Dmv_Item reads the selected movement row and its linked
' sub-movement row and sends each item's kept state to a caller-supplied update function.
' Reverse_Dmv_Message reports the outcome and, on failure, puts both movement rows back to
' included. Valid_Eq_Meterage_Use_Other_Moviment uses Get_Id_Sub_Owner_Dmv to find the second
' meter of the movement, then queries for a later included movement of either meter elsewhere,
' which blocks the reversal. The rest opens the technical-opinion validation window for the chosen
' period and ties the date pickers to the all-dates checkbox.
Partial Public Class Frm_Movimento_Controle_Dmv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans rows in order and takes the first whose "id" equals Id, reading the requested column
    ''' after lowercasing it and stripping backticks, so "`Id_Eq_Medidor`" reads the "id_eq_medidor"
    ''' cell. Returns 0 when the grid is empty or no row matches.
    ''' </summary>
    Private Function Get_Id_Sub_Owner_Dmv(ByRef DataGridView_Owner As DataGridView, ByVal Id As Double, ByVal Column_Name As String) As Double
        Get_Id_Sub_Owner_Dmv = 0

        With DataGridView_Owner
            If .Rows.Count > 0 Then
                For Each Mrow As DataGridViewRow In .Rows
                    If Mrow.Cells("id").Value = Id Then
                        Get_Id_Sub_Owner_Dmv = Mrow.Cells(Column_Name.ToLower.Replace("`", "")).Value
                        Exit For
                    End If
                Next
            End If
        End With
    End Function

    ''' <summary>
    ''' Reverses the items of the selected movement row and of its child row (Id_Sub) through Upd_Situation
    ''' (id, situation, date, installed), each from what its row kept of the item before the movement. The
    ''' child's item, installed by the movement, leaves the unit with its kept situation and removal date. The
    ''' selected row's item takes back its kept situation and installation date, installed again when that row
    ''' was a removal (an installation alone has movement type 1). A kept situation of 0 falls back to
    ''' Situation_Installed or Situation_Prior. Returns False at the first failure.
    ''' </summary>
    Private Function Reverse_Dmv_Item(ByRef DataGridView_Owner As DataGridView, ByVal Id_Sub As Double, ByVal Item As String, ByVal Situation_Installed As Double,
                                      ByVal Situation_Prior As Double, ByVal Upd_Situation As Func(Of Double, Double, Date, Boolean, Boolean)) As Boolean
        ' Appending "" to each cell value before Val turns an empty or DBNull cell into 0. For
        ' example, Item "eq_medidor" reads id_eq_medidor and id_situacao_eq_medidor. A date cell
        ' that IsDate rejects is passed as Nothing.
        Dim Restore = Function(Row As DataGridViewRow, Installed As Boolean) As Boolean
                          Dim Situation As Double = Val(Row.Cells("id_situacao_" & Item).Value & "")
                          Dim Data As Object = Row.Cells(IIf(Installed, "dt_instalacao", "dt_retirado")).Value
                          If Situation = 0 Then Situation = IIf(Installed, Situation_Installed, Situation_Prior)
                          Return Upd_Situation(Val(Row.Cells("id_" & Item).Value & ""), Situation, IIf(IsDate(Data), Data, Nothing), Installed)
                      End Function
        ' When Id_Sub is 0 or less the predicate fails for every row, so Row_Sub is Nothing and
        ' only the selected row is restored.
        Dim Row_Sub As DataGridViewRow = DataGridView_Owner.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(Row) Id_Sub > 0 AndAlso Val(Row.Cells("id").Value & "") = Id_Sub)

        ' The child row is restored first. If there is no child, OrElse gives True without calling
        ' Restore. If the child fails, the selected row is left untouched.
        Reverse_Dmv_Item = Row_Sub Is Nothing OrElse Restore(Row_Sub, False)
        If Reverse_Dmv_Item Then
            ' Needs at least one selected row in the grid.
            Reverse_Dmv_Item = Restore(DataGridView_Owner.SelectedRows(0), Val(DataGridView_Owner.SelectedRows(0).Cells("id_tipo_eq_movimento").Value & "") <> 1)
        End If
    End Function

    ''' <summary>
    ''' Tells how the reversal ended. On failure both movement rows go back to included, so the movement is
    ''' not counted as reversed and can be reversed again.
    ''' </summary>
    Private Sub Reverse_Dmv_Message(ByVal Executado_Sucesso As Boolean, ByVal Table_Name As String, ByVal Id As Double, ByVal Id_Sub As Double)
        If Executado_Sucesso Then
            MessageBox.Show("Estorno realizado com sucesso.", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Both ids are reset in the same table. A missing sub-movement is passed here as
            ' whatever Id_Sub holds.
            Falcon_Dic.Mod_Query.Upd_Situation_Tables_Dmv(Table_Name, Id, Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include)
            Falcon_Dic.Mod_Query.Upd_Situation_Tables_Dmv(Table_Name, Id_Sub, Falcon_Dic.Mod_Business_Rules.Id_Type_Movement_Situation_Include)
            MessageBox.Show("Ocorreu problema no processo de estorno!" & vbNewLine & "A movimentação não foi estornada e continua incluída.", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Function Valid_Sequence_Os(ByVal Sequence_Os As Double) As DataGridView()
        Dim Value As String = String.Empty

        For Each MControl As Control In Controls
            If TypeOf MControl Is DataGridView Then
                With CType(MControl, DataGridView)
                    For Each MRow As DataGridViewRow In .Rows
                    Next
                End With
            End If
        Next
    End Function

    Private Sub Tsp_Barra_Opcoes_Tsb_Validar_Laudos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Validar_Laudos.Click
        ' The window is built with an empty string argument and takes the period from the pickers
        ' as they stand at the click.
        Dim MFrm_Valid_Technical_Opinion As New Falcon_Sys.Frm_Valid_Technical_Opinion("")

        With MFrm_Valid_Technical_Opinion
            .Date_Start = Dtp_Dt_Inicio.Value
            .Date_Finish = Dtp_Dt_Termino.Value

            ' Shown modeless with this form as owner, so the click handler returns at once.
            .Show(Me)
        End With
    End Sub

    Private Function Valid_Eq_Meterage_Use_Other_Moviment(ByRef DataGridView_Owner As DataGridView) As Boolean
        Dim Id As Double
        Dim Id_Sub As Double
        Dim Data_Moviment As DateTime
        Dim Id_Eq_Medidor As Double
        Dim Id_Un_Consumidor As Double
        Dim Id_Eq_Medidor_Sub As Double
        Dim Value As String = String.Empty

        ' False means no conflicting movement was found and the reversal may go on.
        Valid_Eq_Meterage_Use_Other_Moviment = False

        With DataGridView_Owner
            ' Reads everything from the first selected row, so a row must be selected.
            Id = .SelectedRows(0).Cells("id").Value
            Id_Sub = Get_Id_Sub_Dmv(DataGridView_Owner, Id)

            Data_Moviment = .SelectedRows(0).Cells("dt_movimento").Value
            ' The meter column constant is lowercased and stripped of backticks to match the grid
            ' column name, while the consumer-unit constant is used as is.
            Id_Eq_Medidor = .SelectedRows(0).Cells(Falcon_Dic.Clas_Objetos.CO_Column_Id_Eq_Medidor.ToLower.Replace("`", "")).Value
            Id_Un_Consumidor = .SelectedRows(0).Cells(Falcon_Dic.Clas_Objetos.CO_Column_Id_Un_Consumidor).Value

            '-------------------------------------------------------------------------------------------------------------------------
            'Busca o outro medidor que foi substituido no processo...
            '-------------------------------------------------------------------------------------------------------------------------
            Id_Eq_Medidor_Sub = Get_Id_Sub_Owner_Dmv(DataGridView_Owner, Id_Sub, Falcon_Dic.Clas_Objetos.CO_Column_Id_Eq_Medidor)

            '-------------------------------------------------------------------------------------------------------------------------
            'Inicia a verificação...
            '-------------------------------------------------------------------------------------------------------------------------
            Value = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("`zlc`", Falcon_Dic.Clas_Objetos.CO_Table_Eq_Medidor_Dmv, "`id_un_consumidor` <> " & Id_Un_Consumidor & " AND `id_eq_medidor` IN(" & Id_Eq_Medidor & "," & Id_Eq_Medidor_Sub & ")" & _
                                                                                                                         " AND `dt_movimento` >= '" & Falcon_Sup.Clas_Main.Set_Date_MySql(Data_Moviment, False) & "' AND `id_tipo_situacao_dmv` = 1", "", Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False, True)
        End With

        ' Any non-blank zlc counts as a conflict. The label is shown split into 3, 2 and 6
        ' characters, so "12345678901" appears as "123.45.678901". This needs at least 11
        ' characters.
        If Value.Trim.Length > 0 Then
            MessageBox.Show("Existe outra movimentação posterior do medidor na ZLC: " & Value.Substring(0, 3) & "." & Value.Substring(3, 2) & "." & Value.Substring(5, 6) & "." & vbNewLine & "" &
                            "Você precisa estornar a movimentação posterior para depois estornar essa!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            '......................................................................................................................................
            'Bloqueia o processamento e informa qual Étiqueta foi encontrada para trabalhar...
            '......................................................................................................................................
            Valid_Eq_Meterage_Use_Other_Moviment = True
        End If
    End Function

    Private Sub Chk_All_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_All.CheckedChanged
        ' When the all-dates option is checked, both date pickers are disabled. They are enabled
        ' again when it is cleared.
        Dtp_Dt_Inicio.Enabled = Not sender.Checked
        Dtp_Dt_Termino.Enabled = Not sender.Checked
    End Sub
End Class
