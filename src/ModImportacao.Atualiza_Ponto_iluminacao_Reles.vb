' Copies each lamp's relay link from the Oracle table E2.LAMPADAS into the Falcon lighting-point
' records, translating Oracle ids to Falcon ids through their `id_antigo` columns. The relay's id,
' sigla and descricao are written into the lighting-point table's _dlo counterpart, and the row is
' flagged with ctrl_upd_dlo = 1. All updates run in one MySQL transaction. It is committed after
' the loop, or rolled back if any step throws. The Oracle connection is closed in every case.
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Module ModImportacao
    Sub Atualiza_Ponto_iluminacao_Reles(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel)
        Dim lSQL As String = String.Empty
        Dim rCadastro As New ADODB.Recordset

        Dim lId_antigo As Double = 0
        Dim lId_rele_antigo As Double = 0
        Dim lId As Double = 0
        Dim lId_rele As Double = 0
        Dim sg_reles, ds_reles As String

        Try
            '-------------------------------------------------------------------- checa os pontos de iluminacao ja inseridos
            Clas_MySQL.Adodb_Connection.Execute("COMMIT")
            lSQL = "SELECT DISTINCT"
            lSQL += "  I.IDLAMPADA"
            lSQL += ", I.IDRELE"
            lSQL += " FROM E2.LAMPADAS I "
            lSQL += " ORDER BY I.IDLAMPADA ASC"
            If lSQL <> "" Then
                If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then
                    If Clas_Oracle.Query_Consult_Oracle(lSQL, rCadastro) Then
                        ' -------------------------------------------- Altera os grupos dos pontos de iluminação
                        With rCadastro
                            If .State = ADODB.ObjectStateEnum.adStateOpen Then
                                If .RecordCount > 0 Then
                                    ' Sizes the progress bar to the total row count; the loop then
                                    ' advances it by one per row.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                    Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
                                    While Not .EOF
                                        ' A null Oracle id becomes 0, so that row is looked up
                                        ' with `id_antigo` = 0.
                                        lId_antigo = IIf(IsDBNull(.Fields("IDLAMPADA").Value) = True, 0, .Fields("IDLAMPADA").Value)
                                        lId_rele_antigo = IIf(IsDBNull(.Fields("IDRELE").Value) = True, 0, .Fields("IDRELE").Value)
                                        ' Maps the Oracle lamp id to the Falcon lighting-point id;
                                        ' the relay id is mapped the same way on the next line.
                                        lId = Get_Value_Field_Table("id", Clas_Objetos.CO_Table_Ponto_Iluminacao, "`id_antigo` = " & lId_antigo, 0, Clas_Main.Integracao.BD_Falcon)
                                        lId_rele = Get_Value_Field_Table("id", Clas_Objetos.CO_Table_Reles, "`id_antigo` = " & lId_rele_antigo, 0, Clas_Main.Integracao.BD_Falcon)
                                        ' Sigla and descricao are read using the translated relay
                                        ' id, not the Oracle one.
                                        sg_reles = Get_Value_Field_Table("sigla", Clas_Objetos.CO_Table_Reles, "`id` = " & lId_rele, "", Clas_Main.Integracao.BD_Falcon)
                                        ds_reles = Get_Value_Field_Table("descricao", Clas_Objetos.CO_Table_Reles, "`id` = " & lId_rele, "", Clas_Main.Integracao.BD_Falcon)
                                        lSQL = ""
                                        ' The table constant loses its backticks before _dlo is
                                        ' appended, so "`x`" becomes x_dlo rather than an invalid
                                        ' `x`_dlo.
                                        lSQL = "UPDATE " & Clas_Objetos.CO_Table_Ponto_Iluminacao.Replace("`", "") & "_dlo SET " &
                                            " `ctrl_upd_dlo` = 1" &
                                            ", `id_reles` = " & IIf(lId_rele > 0, lId_rele, "NULL") &
                                            ", `sg_reles` = " & Clas_Main.Set_String_MySql_Id(lId_rele, sg_reles) &
                                            ", `ds_reles` = " & Clas_Main.Set_String_MySql_Id(lId_rele, ds_reles) &
                                            " WHERE `id` = " & lId
                                        Clas_MySQL.Adodb_Connection.Execute(lSQL)
                                        .MoveNext()
                                        Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
                                        ' Lets the form repaint and handle input while the loop
                                        ' runs.
                                        Application.DoEvents()
                                    End While
                                End If
                                ' Closes the recordset whenever it was opened, even with zero
                                ' rows.
                                .Close()
                            End If
                        End With
                    Else
                        MsgBox("Não Foi Possível Conectar Com Oracle!!!", vbCritical)
                    End If
                Else
                    MsgBox("Não Foi Possível Conectar Com Oracle!!!", vbCritical)
                End If
            End If

            ' Also runs when the Oracle connection or query failed; no updates were made in that
            ' case.
            Clas_MySQL.Adodb_Connection.Execute("COMMIT")

        Catch ex As Exception
            ' Oracle's error collection is checked first, then MySQL's, then the .NET message.
            ' lSQL holds whichever statement was built last, either the Oracle SELECT or the
            ' failing UPDATE.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & lSQL)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & lSQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & lSQL)
            End If
            '--------------- desfaz as alterações
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
        Finally
            rCadastro = Nothing
            ' Runs on success and failure alike, releasing the Oracle connection opened above.
            Clas_Oracle.Disconnect_Oracle()
        End Try
    End Sub
End Module
