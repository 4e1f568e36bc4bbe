' Builds a table of pairs that link each notable point of type 15 to another notable point at
' exactly the same r_nox/r_noy coordinates. The click handler first empties ponto_notavel_rel and
' then reads every type-15 row from ponto_notavel. For each row it looks up a partner point,
' inserts the pair inside one transaction, and advances the progress bar. Two join updates then
' copy the sigla and descricao of both points into each pair row.
Imports Falcon_Sup

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    Private Sub btn_Ponto_Notavel_Rel_Click(sender As Object, e As EventArgs) Handles btn_Ponto_Notavel_Rel.Click
        Dim Sql As String = ""
        Dim rs As New ADODB.Recordset
        Dim IdPontoNotavel1 As Double = 0
        Dim IdPontoNotavel2 As Double = 0
        Dim r_nox As Double = 0
        Dim r_noy As Double = 0
        Dim v_nox As Double = 0
        Dim v_noy As Double = 0

        Try
            '//Apaga a tabela auxiliar
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("DELETE FROM `ponto_notavel_rel`")

            '------------------------------------------------------------------------------
            '////Monta o SQL para consultar os dados
            '------------------------------------------------------------------------------
            Sql = "SELECT * FROM `ponto_notavel`" & _
                  " WHERE `id_tipo_ponto_notavel` = 15"

            '//Verifica se a consulta no BD foi realizada com sucesso
            If Falcon_Sup.Clas_MySQL.Query_Consult(Sql, rs, True, True) = True Then
                With rs
                    '//Se a consulta retornar algum valor
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        '//Verifica se há registros
                        If .RecordCount > 0 Then
                            '//Passa os valores para a barra de progresso
                            Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                            '------------------------------------------------------------------------------
                            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                            Do While Not .EOF
                                ' A null id becomes 0, and the check below then skips inserting a
                                ' pair for that row.
                                IdPontoNotavel1 = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)

                                ' Null coordinates become 0, so such a row is matched against
                                ' points stored at coordinate 0.
                                r_nox = IIf(IsDBNull(.Fields("r_nox").Value), 0, .Fields("r_nox").Value)
                                r_noy = IIf(IsDBNull(.Fields("r_noy").Value), 0, .Fields("r_noy").Value)

                                v_nox = IIf(IsDBNull(.Fields("v_nox").Value), 0, .Fields("v_nox").Value)
                                v_noy = IIf(IsDBNull(.Fields("v_noy").Value), 0, .Fields("v_noy").Value)

                                ' Coordinates must match exactly as formatted by Set_Double_MySql.
                                ' This first lookup leaves out types 2, 3, 11 and 15, and a result
                                ' of 0 counts as no partner.
                                IdPontoNotavel2 = Clas_Main.GetValorCampoTabela("id", "ponto_notavel", "`r_nox` = " & Clas_Main.Set_Double_MySql(r_nox) & " AND `r_noy` = " & Clas_Main.Set_Double_MySql(r_noy) & " AND `id_tipo_ponto_notavel` NOT IN(2,3,11,15)", 0, True)
                                If IdPontoNotavel2 = 0 Then
                                    ' The fallback lookup lets types 2 and 3 match but leaves out
                                    ' type 5. For example, a partner of type 2 at the same
                                    ' coordinates is found only by this second query.
                                    IdPontoNotavel2 = Clas_Main.GetValorCampoTabela("id", "ponto_notavel", "`r_nox` = " & Clas_Main.Set_Double_MySql(r_nox) & " AND `r_noy` = " & Clas_Main.Set_Double_MySql(r_noy) & " AND `id_tipo_ponto_notavel` NOT IN(5,11,15)", 0, True)
                                End If

                                ' Rows with no partner are left out, so the pair table can hold
                                ' fewer rows than the type-15 query returned.
                                If IdPontoNotavel1 > 0 And IdPontoNotavel2 > 0 Then
                                    '//Instrução de SQL de inserção
                                    Sql = "INSERT INTO `ponto_notavel_rel` SET " & _
                                          "  `id_ponto_notavel_1` = " & IdPontoNotavel1 & "," & _
                                          " `id_ponto_notavel_2` = " & IdPontoNotavel2

                                    '//Executa a instrução no MySQL
                                    Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(Sql)

                                End If

                                ' The cursor advances before the progress step, and the loop stops
                                ' at EOF.
                                .MoveNext()

                                '//Passa os valores para a barra de progresso
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)

                            Loop
                            ' All inserts are committed together once the loop ends. A transaction
                            ' is started only when the query returned records.
                            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("COMMIT")
                            '------------------------------------------------------------------------------
                        End If

                        .Close()
                    End If
                End With
            End If
            ' These updates run even when no pairs were inserted. Side 1 takes its sigla and
            ' descricao from the joined ponto_notavel row.
            Sql = "UPDATE `ponto_notavel_rel` `r`, `ponto_notavel` `p` SET " & _
                  "  `r`.`sg_ponto_notavel_1` = `p`.`sigla`, `r`.`ds_ponto_notavel_1` = `p`.`descricao` " & _
                  "WHERE `r`.`id_ponto_notavel_1` = `p`.`id`"

            '//Executa a instrução no MySQL
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(Sql)

            ' Side 2 is filled the same way through id_ponto_notavel_2.
            Sql = "UPDATE `ponto_notavel_rel` `r`, `ponto_notavel` `p` SET " & _
                  "  `r`.`sg_ponto_notavel_2` = `p`.`sigla`, `r`.`ds_ponto_notavel_2` = `p`.`descricao` " & _
                  "WHERE `r`.`id_ponto_notavel_2` = `p`.`id`"

            '//Executa a instrução no MySQL
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute(Sql)

        Catch ex As Exception
            ' On any error the uncommitted inserts are rolled back before the message is shown.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The recordset is closed here only if an exception left it open, because the normal
            ' path already closed it.
            If rs IsNot Nothing AndAlso rs.State = ADODB.ObjectStateEnum.adStateOpen Then rs.Close()
            rs = Nothing
        End Try
    End Sub

End Class
