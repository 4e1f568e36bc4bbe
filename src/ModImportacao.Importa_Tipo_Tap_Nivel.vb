' Copies tap-level rows from Oracle into a MySQL table, then sets each MySQL tap type's value to
' the highest voltage among its levels. The single function reads distinct IDTAP, IDNIVEL and
' TENSAO rows ordered by tap and level. It inserts one MySQL row per record inside a transaction
' and commits. It then runs the aggregate update and reports progress and messages through the UI
' controls passed in. On an exception it shows the last provider error with the failing SQL,
' issues a ROLLBACK and returns False, and the Oracle connection is closed in Finally.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Dic.Clas_Objetos

Partial Public Module ModImportacao

#Region "4-Tipos"

    ''' <summary>
    ''' Returns True even when the query yields no rows or the recordset is not open, in which case
    ''' nothing is written.
    ''' </summary>
    Public Function Importa_Tipo_Tap_Nivel(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        Dim Bol_Result As Boolean = True

        Dim TAP_Oracle As Double = 0, TAP_Nivel As Double = 0, Tensao As Double = 0

        Dim Mensagem_Erro As String = ""

        Dim Rs_Oracle As New ADODB.Recordset

        Try
            Call Seta_Avisos(txt_avisos, "Importando tipo tapas nível")

            ' Mensagem_Erro holds whichever SQL statement is being built or run, so the Catch
            ' block can show the statement that failed.
            Mensagem_Erro = "SELECT DISTINCT"
            Mensagem_Erro &= "  IDTAP"
            Mensagem_Erro &= ", IDNIVEL"
            Mensagem_Erro &= ", TENSAO"
            Mensagem_Erro &= " FROM E2.TAPS_NIVEL"

            Mensagem_Erro &= " ORDER BY IDTAP ASC, IDNIVEL ASC"

            ' A failed connection or query returns False with a notice rather than raising an
            ' exception.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True Then
                If Query_Consult_Oracle(Mensagem_Erro, Rs_Oracle, False, True) = True Then
                    With Rs_Oracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                ' The inserts are grouped in one transaction, so a failure partway
                                ' through the loop can be undone by the ROLLBACK in the Catch
                                ' block.
                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute( _
                                                                           "START TRANSACTION", Type.Missing)

                                ' Null fields become 0, so a row with a null IDNIVEL is inserted
                                ' with id 0.
                                While .EOF = False
                                    ' TAP ORACLE
                                    TAP_Oracle = IIf(IsDBNull(.Fields("IDTAP").Value), 0, .Fields("IDTAP").Value)
                                    ' TAP NIVEL
                                    TAP_Nivel = IIf(IsDBNull(.Fields("IDNIVEL").Value), 0, .Fields("IDNIVEL").Value)
                                    ' TENSAO ORACLE
                                    Tensao = IIf(IsDBNull(.Fields("TENSAO").Value), 0, .Fields("TENSAO").Value)

                                    ' The Oracle level id becomes the MySQL id, the Oracle tap id
                                    ' becomes id_tipo_tap, and the voltage, formatted by
                                    ' Set_Double_MySql, becomes valor.
                                    Mensagem_Erro = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Tap_Nivel & "(`id`, `id_tipo_tap`, `valor`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES("

                                    Mensagem_Erro &= TAP_Nivel & ","
                                    Mensagem_Erro &= TAP_Oracle & ","
                                    Mensagem_Erro &= Clas_Main.Set_Double_MySql(Tensao)

                                    Mensagem_Erro &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Clas_MySQL.Adodb_Connection.Execute( _
                                                                        Mensagem_Erro, Type.Missing)

                                    .MoveNext()

                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute( _
                                                                           "COMMIT", Type.Missing)

                                ' This runs after COMMIT, so a later error does not undo it. A tap
                                ' with levels valued 13.8 and 69 gets valor 69, and a tap with no
                                ' levels gets 0 through IFNULL.
                                Mensagem_Erro = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Tap & " a SET a.`valor` = IFNULL((SELECT MAX(b.`valor`) FROM " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Tipo_Tap_Nivel & " b WHERE b.`id_tipo_tap` = a.`id` ),0)"

                                Clas_MySQL.Adodb_Connection.Execute( _
                                                    Mensagem_Erro, Type.Missing)

                                Call Seta_Avisos(txt_avisos, "Importação do tipo taps nivel finaliza.")

                                Bol_Result = True
                            End If

                            ' The recordset is closed only when it was open, including when it had
                            ' no rows.
                            .Close()
                        End If
                    End With
                Else
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Bol_Result = False
                End If
            Else
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Bol_Result = False
            End If

            Return Bol_Result

        Catch ex As Exception
            ' Oracle errors are checked first, so when both connections hold errors, the Oracle
            ' description is the one shown.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, _
                                 "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & _
                                 "SQL: " & Mensagem_Erro)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, _
                                 "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbCrLf & _
                                 "SQL: " & Mensagem_Erro)
            Else
                ' SO VB
                Call Seta_Avisos(txt_avisos, _
                                 "Erro: " & ex.Message & vbCrLf & _
                                 "SQL: " & Mensagem_Erro)
            End If


            ' Only uncommitted inserts are reverted by this statement.
            Falcon_Sup.Clas_MySQL.Adodb_Connection.Execute( _
                                   "ROLLBACK", Type.Missing)

            Return False
        Finally
            Rs_Oracle = Nothing

            ' Runs on every path, including the early returns, so the Oracle session is released
            ' after each import.
            Disconnect_Oracle()
        End Try
    End Function

#End Region

End Module
