' Recomputes the phase codes of every un_transformador row from the low-voltage segments that
' share its id and its f_nox/f_noy coordinates, all inside one MySQL transaction. A button click
' runs Ajusta_Fases_Un_Transformador, which walks the transformer rows with one recordset and
' queries each one's segment_baixa_tensao rows with a second. It picks the longest phase code
' among those segments and writes derived codes into un_transformador_del. Two set-based updates
' then resolve those codes against tipo_fase_conexao into ids and descriptions before the commit,
' and any exception rolls back and reports its message.
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports ADODB
Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "Cor e Id de Relacao"

    ''' <summary>
    ''' Reads all transformer rows first and only opens the transaction when there is at least one,
    ''' so an empty table skips every update but still ends in the OK message.
    ''' </summary>
    Private Sub Ajusta_Fases_Un_Transformador()

        Dim SQL As String = ""

        ' RS1 holds the outer transformer rows and RS2 is reused for each transformer's segment
        ' query; both are closed in Finally if still open.
        Dim RS1 As ADODB.Recordset = New ADODB.Recordset
        Dim RS2 As ADODB.Recordset = New ADODB.Recordset

        Dim id_un_transformador As Double = 0
        Dim f_nox As Double = 0
        Dim f_noy As Double = 0

        Dim sg_tipo_transformador As String = ""
        Dim sg_tipo_fase_conexao As String = ""
        Dim sg_tipo_fase_primaria As String = ""
        Dim sg_tipo_fase_secundaria As String = ""

        Dim Fase_Primaria_Segmentos As String = ""

        ' Cont_Aux is the length of the current segment's phase code and Cont_Aux_2 the longest
        ' length seen so far for the current transformer.
        Dim Cont_Aux As Integer = 0
        Dim Cont_Aux_2 As Integer = 0

        Try

            SQL = "SELECT * FROM " & Clas_Main.Integracao.BD_Falcon & ".`un_transformador` "

            If (Clas_MySQL.Query_Consult(SQL, RS1, True, True)) Then
                With RS1
                    If (.State = ADODB.ObjectStateEnum.adStateOpen) Then
                        If (.RecordCount > 0) Then

                            ' Every UPDATE below, including the two lookup joins, runs inside this
                            ' transaction and becomes durable only at the COMMIT after the loop.
                            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                            ' The progress bar is set up with the transformer count here and
                            ' called once per transformer after its row is handled.
                            Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                            While (Not .EOF)

                                id_un_transformador = IIf(IsDBNull(.Fields("id").Value) = True, 0, .Fields("id").Value)
                                f_nox = IIf(IsDBNull(.Fields("f_nox").Value) = True, 0, .Fields("f_nox").Value)
                                f_noy = IIf(IsDBNull(.Fields("f_noy").Value) = True, 0, .Fields("f_noy").Value)

                                sg_tipo_transformador = IIf(IsDBNull(.Fields("sg_tipo_transformador").Value) = True, "", .Fields("sg_tipo_transformador").Value)

                                ' Reset per transformer so a code found for the previous row
                                ' cannot carry over to one with no matching segments.
                                sg_tipo_fase_primaria = ""
                                Fase_Primaria_Segmentos = ""

                                Cont_Aux_2 = 0
                                Cont_Aux = 0

                                ' Segments must match both the transformer id and the exact
                                ' coordinates; connection type id 19 is excluded, and ordering by
                                ' code length descending puts the longest code first.
                                SQL = "SELECT * FROM " & Clas_Main.Integracao.BD_Falcon & ".`segmento_baixa_tensao` " &
                                          " WHERE `id_un_transformador` = " & id_un_transformador &
                                          "   AND `f_nox` = " & Clas_Main.Set_Double_MySql(f_nox) &
                                          "   AND `f_noy` = " & Clas_Main.Set_Double_MySql(f_noy) &
                                          "   AND `id_tipo_fase_conexao` <> 19 " &
                                          " ORDER BY LENGTH(`sg_tipo_fase_conexao`) DESC"

                                If (Clas_MySQL.Query_Consult(SQL, RS2, True, True)) Then

                                    With RS2

                                        If (.State = ADODB.ObjectStateEnum.adStateOpen) Then
                                            If (.RecordCount > 0) Then
                                                While Not .EOF = True

                                                    ' A null code becomes NINF, which then competes as a
                                                    ' code of length 4.
                                                    sg_tipo_fase_primaria = IIf(IsDBNull(.Fields("sg_tipo_fase_conexao").Value) = True, "NINF", .Fields("sg_tipo_fase_conexao").Value)

                                                    Cont_Aux = sg_tipo_fase_primaria.Length

                                                    ' Strict greater-than keeps the first of several
                                                    ' equal-length codes; for example, rows ABN, AN, CN
                                                    ' give Fase_Primaria_Segmentos = ABN.
                                                    If (Cont_Aux > Cont_Aux_2) Then
                                                        Fase_Primaria_Segmentos = sg_tipo_fase_primaria
                                                        Cont_Aux_2 = Cont_Aux
                                                    End If

                                                    .MoveNext()
                                                End While
                                            End If
                                            .Close()
                                        End If

                                    End With
                                End If


                                ' Transformers with no qualifying segments get no UPDATE at all.
                                If (Fase_Primaria_Segmentos <> "") Then
                                    SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`un_transformador_del` SET "

                                    ' For type M the pairs are tested in the order AB, BC, CA, AN,
                                    ' BN, CN, and N is appended to each phase when the chosen code
                                    ' contains N; ABN gives secondary AN and tertiary BN, while AN
                                    ' gives only secondary AN.
                                    If (sg_tipo_transformador = "M") Then
                                        If (Fase_Primaria_Segmentos.Contains("AB")) Then
                                            SQL = SQL & " `sg_fase_secundaria` = 'A" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                            SQL = SQL & ", `sg_fase_terciaria` = 'B" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                        ElseIf (Fase_Primaria_Segmentos.Contains("BC")) Then
                                            SQL = SQL & " `sg_fase_secundaria` = 'B" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                            SQL = SQL & ", `sg_fase_terciaria` = 'C" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                        ElseIf (Fase_Primaria_Segmentos.Contains("CA")) Then
                                            SQL = SQL & " `sg_fase_secundaria` = 'C" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                            SQL = SQL & ", `sg_fase_terciaria` = 'A" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                        ElseIf (Fase_Primaria_Segmentos.Contains("AN")) Then
                                            SQL = SQL & " `sg_fase_secundaria` = 'A" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                        ElseIf (Fase_Primaria_Segmentos.Contains("BN")) Then
                                            SQL = SQL & " `sg_fase_secundaria` = 'B" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                        ElseIf (Fase_Primaria_Segmentos.Contains("CN")) Then
                                            SQL = SQL & " `sg_fase_secundaria` = 'C" & IIf(Fase_Primaria_Segmentos.Contains("N"), "N", "") & "'"
                                        End If
                                    Else
                                        ' Other types copy the whole segment code into
                                        ' sg_fase_secundaria, doubling backslashes and single
                                        ' quotes so the value stays a valid string literal.
                                        SQL = SQL & " `sg_fase_secundaria` = '" & Fase_Primaria_Segmentos.Replace("\", "\\").Replace("'", "''") & "'"
                                    End If

                                    ' A type M code that matched none of the pairs, such as A
                                    ' alone or NINF, added no column, so the statement is skipped.
                                    If (Not SQL.EndsWith(" SET ")) Then
                                        SQL = SQL & " WHERE `id` = " & id_un_transformador

                                        Clas_MySQL.Adodb_Connection.Execute(SQL)
                                    End If

                                End If

                                .MoveNext()
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)
                            End While

                            ' Resolves each stored secondary code to its id and description by
                            ' matching the sigla in tipo_fase_conexao; rows whose code has no
                            ' match keep their previous id and description.
                            SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`un_transformador_del` `a`, " &
                                  Clas_Main.Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` " &
                                  "SET " &
                                  "  `a`.`id_fase_secundaria` = `b`.`id`, " &
                                  "`a`.`ds_fase_secundaria` = `b`.`descricao` " &
                                  "WHERE `a`.`sg_fase_secundaria` = `b`.`sigla` "

                            Clas_MySQL.Adodb_Connection.Execute(SQL)


                            ' Runs the same lookup for the tertiary code, which the loop above
                            ' writes only for type M codes containing AB, BC or CA.
                            SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`un_transformador_del` `a`, " &
                                Clas_Main.Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` " &
                                "SET " &
                                "  `a`.`id_fase_terciaria` = `b`.`id`, " &
                                "`a`.`ds_fase_terciaria` = `b`.`descricao` " &
                                "WHERE `a`.`sg_fase_terciaria` = `b`.`sigla` "

                            Clas_MySQL.Adodb_Connection.Execute(SQL)

                            Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                        End If
                        .Close()
                    End If
                End With
            End If

            Call MsgBox("OK")

        Catch ex As Exception
            ' Undoes every update made since START TRANSACTION, so a failure partway through
            ' leaves no transformer only partly adjusted.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            Call MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' RS2 is normally closed inside the loop; this line handles an exception raised while
            ' it was still open.
            If (RS2 IsNot Nothing AndAlso RS2.State = ADODB.ObjectStateEnum.adStateOpen) Then RS2.Close()
            If (RS1 IsNot Nothing AndAlso RS1.State = ADODB.ObjectStateEnum.adStateOpen) Then RS1.Close()
            RS1 = Nothing
            RS2 = Nothing
        End Try

    End Sub


    ''' <summary>
    ''' Runs the whole adjustment synchronously on the UI thread when the button is clicked.
    ''' </summary>
    Private Sub btn_Ajusta_Fase_Un_Transformador_Click(sender As Object, e As EventArgs) Handles btn_Ajusta_Fase_Un_Transformador.Click

        Call Ajusta_Fases_Un_Transformador()

    End Sub

#End Region

End Class
