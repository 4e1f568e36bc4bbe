' Rebuilds the metering-system tables from the old mapping of connections to consumer units; the
' other button only forwards to Importar_Un_Consumidor. The metering routine reads
' ramal_ligacao_antigo sorted by connection and empties sistema_medicao and
' sistema_medicao_instalacao. It then creates one metering system for each run of equal connection
' ids and links each row's consumer unit to the current system. The deletes and inserts are
' committed together at the end. Any exception rolls them back and shows the error, and Finally
' closes the recordset.
Imports Falcon_Dic.Clas_Dic

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Main.Integracao
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Strings

Imports Falcon_Rel.Clas_Planilhas

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    Private Sub btn_Un_Consumidor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Un_Consumidor.Click

        Importar_Un_Consumidor()

    End Sub

    Private Sub btn_Monta_Sistema_Medicao_Click(sender As System.Object, e As System.EventArgs) Handles btn_Monta_Sistema_Medicao.Click

        ' Sorting by id_falcon keeps all rows of one connection together, so the change check in
        ' the loop sees each connection as a single run.
        Dim SQL As String = "SELECT * FROM " & BD_Falcon & ".`ramal_ligacao_antigo` ORDER BY `id_falcon` ASC, `id_antigo` ASC"
        Dim Rst As New ADODB.Recordset

        Dim Cod_Ramal_Ant As Double = 0
        Dim Cod_Ramal_Atu As Double = 0
        Dim Cod_Un_Consumidor As Double = 0
        Dim Id_Sistema_Med As Double = 0

        Try

            If Query_Consult(SQL, Rst, True, True) Then

                With Rst

                    If .State = ADODB.ObjectStateEnum.adStateOpen Then

                        If .RecordCount > 0 Then

                            ' The counters are reset before START TRANSACTION, because ALTER
                            ' TABLE commits implicitly; the tables still hold their rows here, so
                            ' new ids restart at 1 only when they are already empty. For rows
                            ' (5,11), (5,12), (9,13), connection 5 gets a system linked to units
                            ' 11 and 12, and connection 9 another one, linked to unit 13.
                            SQL = "ALTER TABLE " & BD_Falcon & ".`sistema_medicao_instalacao` AUTO_INCREMENT = 1" : Adodb_Connection.Execute(SQL)
                            SQL = "ALTER TABLE " & BD_Falcon & ".`sistema_medicao` AUTO_INCREMENT = 1" : Adodb_Connection.Execute(SQL)

                            ' Sets the bar's range to the row count; each pass of the loop then
                            ' advances it by one.
                            Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                            Adodb_Connection.Execute("START TRANSACTION")

                            ' The links are deleted before the metering systems they point to,
                            ' inside the transaction, so the ROLLBACK brings both back.
                            SQL = "DELETE FROM " & BD_Falcon & ".`sistema_medicao_instalacao`" : Adodb_Connection.Execute(SQL)
                            SQL = "DELETE FROM " & BD_Falcon & ".`sistema_medicao`" : Adodb_Connection.Execute(SQL)

                            Id_Sistema_Med = 0

                            Do Until .EOF

                                ' Null ids become 0 here.
                                Cod_Ramal_Atu = IIf(IsDBNull(.Fields("id_falcon").Value), 0, .Fields("id_falcon").Value)
                                Cod_Un_Consumidor = IIf(IsDBNull(.Fields("id_antigo").Value), 0, .Fields("id_antigo").Value)

                                ' Cod_Ramal_Ant starts at 0, so if the first row's connection id
                                ' is 0 or null, no system is created and the link uses
                                ' Id_Sistema_Med 0.
                                If Cod_Ramal_Ant = Cod_Ramal_Atu Then
                                Else
                                    ' Passing id 0 lets MySQL assign the next auto-increment
                                    ' value, which the following call reads back as the new
                                    ' system's id.
                                    SQL = "INSERT INTO " & BD_Falcon & ".`sistema_medicao` (`id`, `descricao`, `id_tipo_padrao`, `id_ramal`) VALUES(0,'',1," & Cod_Ramal_Atu & ")" : Adodb_Connection.Execute(SQL)
                                    Id_Sistema_Med = Get_Last_Insert_ID(BD_Falcon & ".`sistema_medicao`", "")
                                    Cod_Ramal_Ant = Cod_Ramal_Atu
                                End If

                                ' Every row produces one link, whether its system was just created
                                ' or carried over from the previous row.
                                SQL = "INSERT INTO " & BD_Falcon & ".`sistema_medicao_instalacao` (`id_sistema_medicao`, `id_un_consumidor`) VALUES(" & Id_Sistema_Med & "," & Cod_Un_Consumidor & ")" : Adodb_Connection.Execute(SQL)

                                .MoveNext()

                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)

                            Loop

                            Adodb_Connection.Execute("COMMIT")

                        End If

                        .Close()
                    End If
                End With

            End If

            ' "OK" is shown also when the query fails or finds no rows; only an exception skips
            ' it.
            MsgBox("OK")

        Catch ex As Exception

            ' Undoes every delete and insert since START TRANSACTION; the AUTO_INCREMENT resets
            ' ran before it and are not undone.
            Adodb_Connection.Execute("ROLLBACK")
            MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            ' The normal path already closed the recordset; this covers exits through the Catch.
            If Rst IsNot Nothing AndAlso Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
            Rst = Nothing

        End Try

    End Sub

End Class
