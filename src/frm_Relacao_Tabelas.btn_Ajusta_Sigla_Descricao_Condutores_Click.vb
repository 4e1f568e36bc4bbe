Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the adjust button; it takes no input from the form other than the progress
    ''' controls it drives. It can be run repeatedly, because each run recomputes both columns from
    ''' the component columns and never from their previous values.
    ''' </summary>
    Private Sub btn_Ajusta_Sigla_Descricao_Condutores_Click(sender As Object, e As EventArgs) Handles btn_Ajusta_Sigla_Descricao_Condutores.Click
        ' Stays 0 when a row's `id` is NULL, so such a row's UPDATE targets `WHERE id = 0`.
        Dim dblId As Double = 0

        ' Per-row accumulators; sigla is built only from the `sg_` fields and descricao only from
        ' the `ds_` fields.
        Dim strSigla As String = ""
        Dim strDescricao As String = ""

        ' Each component has a short-code and a description value; the two halves feed different
        ' output columns and are tested independently.
        Dim strSg_Geometria As String = ""
        Dim strDs_Geometria As String = ""
        Dim strSg_Formacao As String = ""
        Dim strDs_Formacao As String = ""
        Dim strSg_Material_Fase_1 As String = ""
        Dim strDs_Material_Fase_1 As String = ""
        Dim strSg_Material_Fase_2 As String = ""
        Dim strDs_Material_Fase_2 As String = ""
        Dim strSg_Material_Fase_3 As String = ""
        Dim strDs_Material_Fase_3 As String = ""
        Dim strSg_Material_Neutro As String = ""
        Dim strDs_Material_Neutro As String = ""
        Dim strSg_Isolacao_Fase_1 As String = ""
        Dim strDs_Isolacao_Fase_1 As String = ""
        Dim strSg_Isolacao_Fase_2 As String = ""
        Dim strDs_Isolacao_Fase_2 As String = ""
        Dim strSg_Isolacao_Fase_3 As String = ""
        Dim strDs_Isolacao_Fase_3 As String = ""
        Dim strSg_Isolacao_Neutro As String = ""
        Dim strDs_Isolacao_Neutro As String = ""
        Dim strSg_Bitola_Fase_1 As String = ""
        Dim strDs_Bitola_Fase_1 As String = ""
        Dim strSg_Bitola_Fase_2 As String = ""
        Dim strDs_Bitola_Fase_2 As String = ""
        Dim strSg_Bitola_Fase_3 As String = ""
        Dim strDs_Bitola_Fase_3 As String = ""
        Dim strSg_Bitola_Neutro As String = ""
        Dim strDs_Bitola_Neutro As String = ""

        Dim strSQL As String = ""

        ' Opened by Query_Consult below. It is closed either at the end of the With block or in
        ' the Catch block.
        Dim Rst_Falcon_Cad As New ADODB.Recordset

        Try

            ' No WHERE clause, so every row of the table is recomputed and rewritten.
            strSQL = "SELECT * FROM " & Clas_Pad_Pesq.istrTabela_Segmento_Condutor

            ' Nothing is changed unless the query helper reports success.
            If Clas_MySQL.Query_Consult(strSQL, Rst_Falcon_Cad, True, True) Then
                With Rst_Falcon_Cad
                    ' Guards against a recordset the helper returned without opening; only an open
                    ' recordset is read and later closed here.
                    If .State = ADODB.ObjectStateEnum.adStateOpen Then
                        ' With no rows, no transaction is started and no progress bar is set up,
                        ' and the method just closes the recordset.
                        If .RecordCount > 0 Then

                            ' Initialises the progress display with 0 and the total row count; the
                            ' per-row call after MoveNext advances it by 1.
                            Call Mod_Head.Progress_Bars(pgb, tsslblPerc, Me.tsslblInfo, 0, .RecordCount)

                            ' The transaction is begun by plain SQL on the same connection used
                            ' for the UPDATEs. That lets the later COMMIT or ROLLBACK cover every
                            ' row of this run as one unit.
                            Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                            Do While Not .EOF 'VARRE REGISTROS
                                ' IIf evaluates both branches before choosing, which is harmless
                                ' here because both are just reads of the same field. Its Object
                                ' result is converted implicitly to Double.
                                dblId = IIf(IsDBNull(.Fields("id").Value), 0, .Fields("id").Value)

                                ' Cleared at the start of each row so no text from the previous
                                ' row carries over.
                                strSigla = ""
                                strDescricao = ""

                                ' NULL columns become empty strings, so the later Trim checks
                                ' treat NULL and blank alike. Geometry and formation values are
                                ' appended exactly as read, while material, insulation and gauge
                                ' values are trimmed before appending.
                                strSg_Geometria = IIf(IsDBNull(.Fields("sg_geometria").Value), "", .Fields("sg_geometria").Value)
                                strDs_Geometria = IIf(IsDBNull(.Fields("ds_geometria").Value), "", .Fields("ds_geometria").Value)
                                strSg_Formacao = IIf(IsDBNull(.Fields("sg_formacao").Value), "", .Fields("sg_formacao").Value)
                                strDs_Formacao = IIf(IsDBNull(.Fields("ds_formacao").Value), "", .Fields("ds_formacao").Value)
                                strSg_Material_Fase_1 = IIf(IsDBNull(.Fields("sg_material_fase_1").Value), "", .Fields("sg_material_fase_1").Value)
                                strDs_Material_Fase_1 = IIf(IsDBNull(.Fields("ds_material_fase_1").Value), "", .Fields("ds_material_fase_1").Value)
                                strSg_Material_Fase_2 = IIf(IsDBNull(.Fields("sg_material_fase_2").Value), "", .Fields("sg_material_fase_2").Value)
                                strDs_Material_Fase_2 = IIf(IsDBNull(.Fields("ds_material_fase_2").Value), "", .Fields("ds_material_fase_2").Value)
                                strSg_Material_Fase_3 = IIf(IsDBNull(.Fields("sg_material_fase_3").Value), "", .Fields("sg_material_fase_3").Value)
                                strDs_Material_Fase_3 = IIf(IsDBNull(.Fields("ds_material_fase_3").Value), "", .Fields("ds_material_fase_3").Value)
                                strSg_Material_Neutro = IIf(IsDBNull(.Fields("sg_material_neutro").Value), "", .Fields("sg_material_neutro").Value)
                                strDs_Material_Neutro = IIf(IsDBNull(.Fields("ds_material_neutro").Value), "", .Fields("ds_material_neutro").Value)
                                strSg_Isolacao_Fase_1 = IIf(IsDBNull(.Fields("sg_isolacao_fase_1").Value), "", .Fields("sg_isolacao_fase_1").Value)
                                strDs_Isolacao_Fase_1 = IIf(IsDBNull(.Fields("ds_isolacao_fase_1").Value), "", .Fields("ds_isolacao_fase_1").Value)
                                strSg_Isolacao_Fase_2 = IIf(IsDBNull(.Fields("sg_isolacao_fase_2").Value), "", .Fields("sg_isolacao_fase_2").Value)
                                strDs_Isolacao_Fase_2 = IIf(IsDBNull(.Fields("ds_isolacao_fase_2").Value), "", .Fields("ds_isolacao_fase_2").Value)
                                strSg_Isolacao_Fase_3 = IIf(IsDBNull(.Fields("sg_isolacao_fase_3").Value), "", .Fields("sg_isolacao_fase_3").Value)
                                strDs_Isolacao_Fase_3 = IIf(IsDBNull(.Fields("ds_isolacao_fase_3").Value), "", .Fields("ds_isolacao_fase_3").Value)
                                strSg_Isolacao_Neutro = IIf(IsDBNull(.Fields("sg_isolacao_neutro").Value), "", .Fields("sg_isolacao_neutro").Value)
                                strDs_Isolacao_Neutro = IIf(IsDBNull(.Fields("ds_isolacao_neutro").Value), "", .Fields("ds_isolacao_neutro").Value)
                                strSg_Bitola_Fase_1 = IIf(IsDBNull(.Fields("sg_bitola_fase_1").Value), "", .Fields("sg_bitola_fase_1").Value)
                                strDs_Bitola_Fase_1 = IIf(IsDBNull(.Fields("ds_bitola_fase_1").Value), "", .Fields("ds_bitola_fase_1").Value)
                                strSg_Bitola_Fase_2 = IIf(IsDBNull(.Fields("sg_bitola_fase_2").Value), "", .Fields("sg_bitola_fase_2").Value)
                                strDs_Bitola_Fase_2 = IIf(IsDBNull(.Fields("ds_bitola_fase_2").Value), "", .Fields("ds_bitola_fase_2").Value)
                                strSg_Bitola_Fase_3 = IIf(IsDBNull(.Fields("sg_bitola_fase_3").Value), "", .Fields("sg_bitola_fase_3").Value)
                                strDs_Bitola_Fase_3 = IIf(IsDBNull(.Fields("ds_bitola_fase_3").Value), "", .Fields("ds_bitola_fase_3").Value)
                                strSg_Bitola_Neutro = IIf(IsDBNull(.Fields("sg_bitola_neutro").Value), "", .Fields("sg_bitola_neutro").Value)
                                strDs_Bitola_Neutro = IIf(IsDBNull(.Fields("ds_bitola_neutro").Value), "", .Fields("ds_bitola_neutro").Value)

                                'CONSTIITUI SIGLA
                                If strSg_Geometria.Trim <> "" Then
                                    ' "/ " is prepended only when something is already in the
                                    ' string, so the first present group has no separator.
                                    ' Example: geometry "T" and formation "3" give "G: T/ F: 3".
                                    ' With geometry blank, the result starts directly with "F: 3".
                                    strSigla &= IIf(strSigla.Trim <> "", "/ ", "") & "G: " & strSg_Geometria
                                End If
                                If strSg_Formacao.Trim <> "" Then
                                    strSigla &= IIf(strSigla.Trim <> "", "/ ", "") & "F: " & strSg_Formacao
                                End If
                                ' The "M: " label is added once if any of the four material codes
                                ' is non-blank. The non-blank codes then follow in the order fase
                                ' 1, 2, 3, neutro.
                                If strSg_Material_Fase_1.Trim <> "" Or strSg_Material_Fase_2.Trim <> "" Or strSg_Material_Fase_3.Trim <> "" Or strSg_Material_Neutro.Trim <> "" Then
                                    strSigla &= IIf(strSigla.Trim <> "", "/ ", "") & "M: "
                                    ' The first phase value never takes a dash because nothing
                                    ' precedes it within the group.
                                    If strSg_Material_Fase_1.Trim <> "" Then
                                        strSigla = strSigla & strSg_Material_Fase_1.Trim
                                    End If
                                    If strSg_Material_Fase_2.Trim <> "" Then
                                        ' A dash is added only when an earlier value in the group
                                        ' was written. This keeps a blank fase 1 from leaving a
                                        ' leading "-".
                                        If strSg_Material_Fase_1.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Material_Fase_2.Trim
                                        Else
                                            strSigla = strSigla & strSg_Material_Fase_2.Trim
                                        End If
                                    End If
                                    If strSg_Material_Fase_3.Trim <> "" Then
                                        ' Checks both earlier phases, not just the previous one.
                                        ' Example: fase_1 "", fase_2 "AL", fase_3 "CU" gives "M:
                                        ' AL-CU", not "M: -CU" or "M: ALCU".
                                        If strSg_Material_Fase_1.Trim <> "" Or strSg_Material_Fase_2.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Material_Fase_3.Trim
                                        Else
                                            strSigla = strSigla & strSg_Material_Fase_3.Trim
                                        End If
                                    End If
                                    If strSg_Material_Neutro.Trim <> "" Then
                                        ' Neutro is dashed if any phase was written. Example: all
                                        ' three phases "AL" and neutro "CA" give "M: AL-AL-CA";
                                        ' repeated values are kept, not merged.
                                        If strSg_Material_Fase_1.Trim <> "" Or strSg_Material_Fase_2.Trim <> "" Or strSg_Material_Fase_3.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Material_Neutro.Trim
                                        Else
                                            ' Reached only when every phase is blank, so the group
                                            ' becomes just "M: " followed by the neutro code.
                                            strSigla = strSigla & strSg_Material_Neutro.Trim
                                        End If
                                    End If
                                End If
                                ' Same pattern as the material group, for insulation under "I: ".
                                ' Blank members are skipped and leave no placeholder, so position
                                ' alone does not show which phase a code belongs to.
                                If strSg_Isolacao_Fase_1.Trim <> "" Or strSg_Isolacao_Fase_2.Trim <> "" Or strSg_Isolacao_Fase_3.Trim <> "" Or strSg_Isolacao_Neutro.Trim <> "" Then
                                    strSigla &= IIf(strSigla.Trim <> "", "/ ", "") & "I: "
                                    If strSg_Isolacao_Fase_1.Trim <> "" Then
                                        strSigla = strSigla & strSg_Isolacao_Fase_1.Trim
                                    End If
                                    If strSg_Isolacao_Fase_2.Trim <> "" Then
                                        If strSg_Isolacao_Fase_1.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Isolacao_Fase_2.Trim
                                        Else
                                            strSigla = strSigla & strSg_Isolacao_Fase_2.Trim
                                        End If
                                    End If
                                    If strSg_Isolacao_Fase_3.Trim <> "" Then
                                        ' Same earlier-member test as for material fase 3, applied
                                        ' to the insulation codes.
                                        If strSg_Isolacao_Fase_1.Trim <> "" Or strSg_Isolacao_Fase_2.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Isolacao_Fase_3.Trim
                                        Else
                                            strSigla = strSigla & strSg_Isolacao_Fase_3.Trim
                                        End If
                                    End If
                                    If strSg_Isolacao_Neutro.Trim <> "" Then
                                        If strSg_Isolacao_Fase_1.Trim <> "" Or strSg_Isolacao_Fase_2.Trim <> "" Or strSg_Isolacao_Fase_3.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Isolacao_Neutro.Trim
                                        Else
                                            strSigla = strSigla & strSg_Isolacao_Neutro.Trim
                                        End If
                                    End If
                                End If
                                ' Gauge group under "B: ". Example: geometry "T", material all
                                ' "AL", insulation empty, gauge fase 1 "35" and neutro "25" give
                                ' "G: T/ M: AL-AL-AL/ B: 35-25".
                                If strSg_Bitola_Fase_1.Trim <> "" Or strSg_Bitola_Fase_2.Trim <> "" Or strSg_Bitola_Fase_3.Trim <> "" Or strSg_Bitola_Neutro.Trim <> "" Then
                                    strSigla &= IIf(strSigla.Trim <> "", "/ ", "") & "B: "
                                    If strSg_Bitola_Fase_1.Trim <> "" Then
                                        strSigla = strSigla & strSg_Bitola_Fase_1.Trim
                                    End If
                                    If strSg_Bitola_Fase_2.Trim <> "" Then
                                        If strSg_Bitola_Fase_1.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Bitola_Fase_2.Trim
                                        Else
                                            strSigla = strSigla & strSg_Bitola_Fase_2.Trim
                                        End If
                                    End If
                                    If strSg_Bitola_Fase_3.Trim <> "" Then
                                        If strSg_Bitola_Fase_1.Trim <> "" Or strSg_Bitola_Fase_2.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Bitola_Fase_3.Trim
                                        Else
                                            strSigla = strSigla & strSg_Bitola_Fase_3.Trim
                                        End If
                                    End If
                                    If strSg_Bitola_Neutro.Trim <> "" Then
                                        ' Neutro gauge is dashed whenever any phase gauge was
                                        ' written.
                                        If strSg_Bitola_Fase_1.Trim <> "" Or strSg_Bitola_Fase_2.Trim <> "" Or strSg_Bitola_Fase_3.Trim <> "" Then
                                            strSigla = strSigla & "-" & strSg_Bitola_Neutro.Trim
                                        Else
                                            strSigla = strSigla & strSg_Bitola_Neutro.Trim
                                        End If
                                    End If
                                End If

                                'CONSTIITUI DESCRIÇÃO
                                If strDs_Geometria.Trim <> "" Then
                                    ' The description half repeats the sigla rules on the `ds_`
                                    ' fields. A group can therefore appear in one column and not
                                    ' the other when only its `sg_` or only its `ds_` values are
                                    ' filled.
                                    strDescricao &= IIf(strDescricao.Trim <> "", "/ ", "") & "G: " & strDs_Geometria
                                End If
                                If strDs_Formacao.Trim <> "" Then
                                    strDescricao &= IIf(strDescricao.Trim <> "", "/ ", "") & "F: " & strDs_Formacao
                                End If
                                ' The "M: " label for the description depends only on the material
                                ' descriptions, whatever the material codes hold.
                                If strDs_Material_Fase_1.Trim <> "" Or strDs_Material_Fase_2.Trim <> "" Or strDs_Material_Fase_3.Trim <> "" Or strDs_Material_Neutro.Trim <> "" Then
                                    strDescricao &= IIf(strDescricao.Trim <> "", "/ ", "") & "M: "
                                    If strDs_Material_Fase_1.Trim <> "" Then
                                        strDescricao = strDescricao & strDs_Material_Fase_1.Trim
                                    End If
                                    If strDs_Material_Fase_2.Trim <> "" Then
                                        If strDs_Material_Fase_1.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Material_Fase_2.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Material_Fase_2.Trim
                                        End If
                                    End If
                                    If strDs_Material_Fase_3.Trim <> "" Then
                                        ' Same rule as in the sigla: a dash is added if either
                                        ' earlier phase description was written.
                                        If strDs_Material_Fase_1.Trim <> "" Or strDs_Material_Fase_2.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Material_Fase_3.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Material_Fase_3.Trim
                                        End If
                                    End If
                                    If strDs_Material_Neutro.Trim <> "" Then
                                        If strDs_Material_Fase_1.Trim <> "" Or strDs_Material_Fase_2.Trim <> "" Or strDs_Material_Fase_3.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Material_Neutro.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Material_Neutro.Trim
                                        End If
                                    End If
                                End If
                                ' Insulation descriptions, built and separated the same way as the
                                ' insulation codes.
                                If strDs_Isolacao_Fase_1.Trim <> "" Or strDs_Isolacao_Fase_2.Trim <> "" Or strDs_Isolacao_Fase_3.Trim <> "" Or strDs_Isolacao_Neutro.Trim <> "" Then
                                    strDescricao &= IIf(strDescricao.Trim <> "", "/ ", "") & "I: "
                                    If strDs_Isolacao_Fase_1.Trim <> "" Then
                                        strDescricao = strDescricao & strDs_Isolacao_Fase_1.Trim
                                    End If
                                    If strDs_Isolacao_Fase_2.Trim <> "" Then
                                        If strDs_Isolacao_Fase_1.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Isolacao_Fase_2.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Isolacao_Fase_2.Trim
                                        End If
                                    End If
                                    If strDs_Isolacao_Fase_3.Trim <> "" Then
                                        If strDs_Isolacao_Fase_1.Trim <> "" Or strDs_Isolacao_Fase_2.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Isolacao_Fase_3.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Isolacao_Fase_3.Trim
                                        End If
                                    End If
                                    If strDs_Isolacao_Neutro.Trim <> "" Then
                                        ' Neutro insulation description is dashed whenever any
                                        ' phase description precedes it.
                                        If strDs_Isolacao_Fase_1.Trim <> "" Or strDs_Isolacao_Fase_2.Trim <> "" Or strDs_Isolacao_Fase_3.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Isolacao_Neutro.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Isolacao_Neutro.Trim
                                        End If
                                    End If
                                End If
                                ' Gauge descriptions, the last group. The group order G, F, M, I,
                                ' B is fixed by the order of these blocks.
                                If strDs_Bitola_Fase_1.Trim <> "" Or strDs_Bitola_Fase_2.Trim <> "" Or strDs_Bitola_Fase_3.Trim <> "" Or strDs_Bitola_Neutro.Trim <> "" Then
                                    strDescricao &= IIf(strDescricao.Trim <> "", "/ ", "") & "B: "
                                    If strDs_Bitola_Fase_1.Trim <> "" Then
                                        strDescricao = strDescricao & strDs_Bitola_Fase_1.Trim
                                    End If
                                    If strDs_Bitola_Fase_2.Trim <> "" Then
                                        If strDs_Bitola_Fase_1.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Bitola_Fase_2.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Bitola_Fase_2.Trim
                                        End If
                                    End If
                                    If strDs_Bitola_Fase_3.Trim <> "" Then
                                        If strDs_Bitola_Fase_1.Trim <> "" Or strDs_Bitola_Fase_2.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Bitola_Fase_3.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Bitola_Fase_3.Trim
                                        End If
                                    End If
                                    If strDs_Bitola_Neutro.Trim <> "" Then
                                        ' Neutro gauge description takes a dash whenever any phase
                                        ' gauge description was written.
                                        If strDs_Bitola_Fase_1.Trim <> "" Or strDs_Bitola_Fase_2.Trim <> "" Or strDs_Bitola_Fase_3.Trim <> "" Then
                                            strDescricao = strDescricao & "-" & strDs_Bitola_Neutro.Trim
                                        Else
                                            strDescricao = strDescricao & strDs_Bitola_Neutro.Trim
                                        End If
                                    End If
                                End If

                                ' Each result is trimmed and then cut to 100 characters for sigla
                                ' and 255 for descricao; shorter strings pass through unchanged.
                                ' The cut text is passed through Set_String_MySql before being
                                ' quoted. The Double id is concatenated as text into the WHERE
                                ' clause.
                                strSQL = "UPDATE " & Clas_Pad_Pesq.istrTabela_Segmento_Condutor & _
                                         " SET " & _
                                         "   `sigla` = '" & Clas_Main.Set_String_MySql(Strings.Left(strSigla.Trim, 100), False) & "'" & _
                                         ", `descricao` = '" & Clas_Main.Set_String_MySql(Strings.Left(strDescricao.Trim, 255), False) & "'" & _
                                         " WHERE `id` = " & dblId

                                ' Runs on the connection that holds the open transaction, so this
                                ' change is not final until the COMMIT.
                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                ' Advances before the progress update. The loop condition then
                                ' sees EOF right after the last row.
                                .MoveNext() 'MOVE PARA PRÓXIMO REGISTRO

                                ' Adds one processed row to the progress display.
                                Call Mod_Head.Progress_Bars(pgb, tsslblPerc, Me.tsslblInfo, 1, 0)
                                ' Clears the accumulators again; combined with the clear at the
                                ' top of the loop, no row ever starts with leftover text.
                                strSigla = ""
                                strDescricao = ""
                            Loop

                            ' Reached only after every row has been updated without an exception,
                            ' so all rows become final together.
                            Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                        End If
                        ' Runs whether or not there were rows, as long as the recordset was open.
                        .Close() 'CLOSE OBJECTO
                    End If
                End With
            End If

        Catch ex As System.Exception

            ' Closes the recordset only if it is still open, since the exception may come before
            ' it opened or after it was closed.
            If Rst_Falcon_Cad.State = ADODB.ObjectStateEnum.adStateOpen Then Rst_Falcon_Cad.Close()
            ' Undoes every UPDATE executed since START TRANSACTION. A failure on any row,
            ' including a field read or conversion, therefore leaves both columns as they were
            ' before the click.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            ' Reports the exception text with the application's standard message box caption; the
            ' method then returns without rethrowing.
            MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
