' Rebuilds the `descricao` text of every conductor segment row in the Falcon database from its
' per-part description columns, and checks that each medium-voltage segment with positive length
' in the Oracle `E2.REDEPRIM` table has a row in the Falcon medium-voltage segment table. Both
' routines report problems as text through Seta_Avisos on the TextBox they receive. The first
' reads and updates through Query_Consult and Adodb_Connection. The second opens its own Oracle
' connection with Connect_Oracle and calls Disconnect_Oracle in its Finally block, so it runs
' whether the check succeeds, fails or throws.
Imports ADODB
Imports System.Data.OleDb
Imports Falcon_Rel
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Partial Public Module ModConversao
#Region "Seguimento de Condutor - Sigla"
    ''' <summary>
    ''' Reorganiza os campos de Segmento de Condutor e Descrição de Segmento de Condutor
    ''' </summary>
    ''' <param name="txt_avisos"></param>
    Public Sub Monta_Segmento_Condutor_Sigla(ByRef txt_avisos As TextBox)
        ' The SG_ fields hold the short codes and the DS_ fields the descriptive texts of one row
        ' at a time; every one is overwritten on each pass of the loop.
        Dim SG_Condutor_Geometria As String = ""
        Dim SG_Condutor_Formacao As String = ""
        Dim SG_Condutor_Material_Fase_1 As String = ""
        Dim SG_Condutor_Material_Fase_2 As String = ""
        Dim SG_Condutor_Material_Fase_3 As String = ""
        Dim SG_Condutor_Material_Neutro As String = ""
        Dim SG_Condutor_Isolacao_Fase_1 As String = ""
        Dim SG_Condutor_Isolacao_Fase_2 As String = ""
        Dim SG_Condutor_Isolacao_Fase_3 As String = ""
        Dim SG_Condutor_Isolacao_Neutro As String = ""
        Dim SG_Condutor_Bitola_Fase_1 As String = ""
        Dim SG_Condutor_Bitola_Fase_2 As String = ""
        Dim SG_Condutor_Bitola_Fase_3 As String = ""
        Dim SG_Condutor_Bitola_Neutro As String = ""
        Dim DS_Condutor_Geometria As String = ""
        Dim DS_Condutor_Formacao As String = ""
        Dim DS_Condutor_Material_Fase_1 As String = ""
        Dim DS_Condutor_Material_Fase_2 As String = ""
        Dim DS_Condutor_Material_Fase_3 As String = ""
        Dim DS_Condutor_Material_Neutro As String = ""
        Dim DS_Condutor_Isolacao_Fase_1 As String = ""
        Dim DS_Condutor_Isolacao_Fase_2 As String = ""
        Dim DS_Condutor_Isolacao_Fase_3 As String = ""
        Dim DS_Condutor_Isolacao_Neutro As String = ""
        Dim DS_Condutor_Bitola_Fase_1 As String = ""
        Dim DS_Condutor_Bitola_Fase_2 As String = ""
        Dim DS_Condutor_Bitola_Fase_3 As String = ""
        Dim DS_Condutor_Bitola_Neutro As String = ""

        Dim V_SG_Condutor As String = ""
        Dim V_DS_Condutor As String = ""

        ' These hold one key per phase and one for the neutral, built as
        ' material-isolation-bitola, so two phases with the same three parts produce equal strings
        ' and are grouped together.
        Dim V_Fase_1 As String = ""
        Dim V_Fase_2 As String = ""
        Dim V_Fase_3 As String = ""
        Dim V_Neutro As String = ""

        Dim DS_V_Fase_1 As String = ""
        Dim DS_V_Fase_2 As String = ""
        Dim DS_V_Fase_3 As String = ""
        Dim DS_V_Neutro As String = ""

        Dim ID As Double = 0


        ' Selects every column of every row, and each field below is read by name, so the table
        ' must expose all the sg_ and ds_ columns used here.
        Dim SQL_Text As String = "SELECT * FROM " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor
        Dim Rst_1 As New Recordset


        Try
            ' On a failed query the routine returns at once, with no warning added to txt_avisos
            ' here.
            If Query_Consult(SQL_Text, Rst_1, True) = False Then
                Exit Sub
            End If


            With Rst_1

                If .State = ADODB.ObjectStateEnum.adStateOpen Then
                    If .RecordCount > 0 Then

                        While .EOF = False
                            ' A null id becomes 0, and the UPDATE for that row then targets `id` =
                            ' 0.
                            ID = IIf(IsDBNull(!id.Value), 0, !id.Value)
                            ' Each null column becomes the text "NIN", so the composed strings
                            ' always have all their parts.
                            SG_Condutor_Geometria = IIf(IsDBNull(!sg_condutor_geometria.Value), "NIN", !sg_condutor_geometria.Value)
                            SG_Condutor_Formacao = IIf(IsDBNull(!sg_condutor_formacao.Value), "NIN", !sg_condutor_formacao.Value)
                            SG_Condutor_Material_Fase_1 = IIf(IsDBNull(!sg_condutor_material_fase_1.Value), "NIN", !sg_condutor_material_fase_1.Value)
                            SG_Condutor_Material_Fase_2 = IIf(IsDBNull(!sg_condutor_material_fase_2.Value), "NIN", !sg_condutor_material_fase_2.Value)
                            SG_Condutor_Material_Fase_3 = IIf(IsDBNull(!sg_condutor_material_fase_3.Value), "NIN", !sg_condutor_material_fase_3.Value)
                            SG_Condutor_Material_Neutro = IIf(IsDBNull(!sg_condutor_material_neutro.Value), "NIN", !sg_condutor_material_neutro.Value)
                            SG_Condutor_Isolacao_Fase_1 = IIf(IsDBNull(!sg_condutor_isolacao_fase_1.Value), "NIN", !sg_condutor_isolacao_fase_1.Value)
                            SG_Condutor_Isolacao_Fase_2 = IIf(IsDBNull(!sg_condutor_isolacao_fase_2.Value), "NIN", !sg_condutor_isolacao_fase_2.Value)
                            SG_Condutor_Isolacao_Fase_3 = IIf(IsDBNull(!sg_condutor_isolacao_fase_3.Value), "NIN", !sg_condutor_isolacao_fase_3.Value)
                            SG_Condutor_Isolacao_Neutro = IIf(IsDBNull(!sg_condutor_isolacao_neutro.Value), "NIN", !sg_condutor_isolacao_neutro.Value)
                            SG_Condutor_Bitola_Fase_1 = IIf(IsDBNull(!sg_condutor_bitola_fase_1.Value), "NIN", !sg_condutor_bitola_fase_1.Value)
                            SG_Condutor_Bitola_Fase_2 = IIf(IsDBNull(!sg_condutor_bitola_fase_2.Value), "NIN", !sg_condutor_bitola_fase_2.Value)
                            SG_Condutor_Bitola_Fase_3 = IIf(IsDBNull(!sg_condutor_bitola_fase_3.Value), "NIN", !sg_condutor_bitola_fase_3.Value)
                            SG_Condutor_Bitola_Neutro = IIf(IsDBNull(!sg_condutor_bitola_neutro.Value), "NIN", !sg_condutor_bitola_neutro.Value)


                            DS_Condutor_Geometria = IIf(IsDBNull(!ds_condutor_geometria.Value), "NIN", !ds_condutor_geometria.Value)
                            DS_Condutor_Formacao = IIf(IsDBNull(!ds_condutor_formacao.Value), "NIN", !ds_condutor_formacao.Value)
                            DS_Condutor_Material_Fase_1 = IIf(IsDBNull(!ds_condutor_material_fase_1.Value), "NIN", !ds_condutor_material_fase_1.Value)
                            DS_Condutor_Material_Fase_2 = IIf(IsDBNull(!ds_condutor_material_fase_2.Value), "NIN", !ds_condutor_material_fase_2.Value)
                            DS_Condutor_Material_Fase_3 = IIf(IsDBNull(!ds_condutor_material_fase_3.Value), "NIN", !ds_condutor_material_fase_3.Value)
                            DS_Condutor_Material_Neutro = IIf(IsDBNull(!ds_condutor_material_neutro.Value), "NIN", !ds_condutor_material_neutro.Value)
                            DS_Condutor_Isolacao_Fase_1 = IIf(IsDBNull(!ds_condutor_isolacao_fase_1.Value), "NIN", !ds_condutor_isolacao_fase_1.Value)
                            DS_Condutor_Isolacao_Fase_2 = IIf(IsDBNull(!ds_condutor_isolacao_fase_2.Value), "NIN", !ds_condutor_isolacao_fase_2.Value)
                            DS_Condutor_Isolacao_Fase_3 = IIf(IsDBNull(!ds_condutor_isolacao_fase_3.Value), "NIN", !ds_condutor_isolacao_fase_3.Value)
                            DS_Condutor_Isolacao_Neutro = IIf(IsDBNull(!ds_condutor_isolacao_neutro.Value), "NIN", !ds_condutor_isolacao_neutro.Value)
                            DS_Condutor_Bitola_Fase_1 = IIf(IsDBNull(!ds_condutor_bitola_fase_1.Value), "NIN", !ds_condutor_bitola_fase_1.Value)
                            DS_Condutor_Bitola_Fase_2 = IIf(IsDBNull(!ds_condutor_bitola_fase_2.Value), "NIN", !ds_condutor_bitola_fase_2.Value)
                            DS_Condutor_Bitola_Fase_3 = IIf(IsDBNull(!ds_condutor_bitola_fase_3.Value), "NIN", !ds_condutor_bitola_fase_3.Value)
                            DS_Condutor_Bitola_Neutro = IIf(IsDBNull(!ds_condutor_bitola_neutro.Value), "NIN", !ds_condutor_bitola_neutro.Value)


                            ' Starts the row's result with geometry and formation, for example
                            ' "T-C" for the code and "Triangular, Compacta" for the description.
                            V_SG_Condutor = SG_Condutor_Geometria & "-" & SG_Condutor_Formacao
                            V_DS_Condutor = DS_Condutor_Geometria & ", " & DS_Condutor_Formacao

                            V_Fase_1 = SG_Condutor_Material_Fase_1 & "-" & SG_Condutor_Isolacao_Fase_1 & "-" & SG_Condutor_Bitola_Fase_1
                            V_Fase_2 = SG_Condutor_Material_Fase_2 & "-" & SG_Condutor_Isolacao_Fase_2 & "-" & SG_Condutor_Bitola_Fase_2
                            V_Fase_3 = SG_Condutor_Material_Fase_3 & "-" & SG_Condutor_Isolacao_Fase_3 & "-" & SG_Condutor_Bitola_Fase_3
                            V_Neutro = SG_Condutor_Material_Neutro & "-" & SG_Condutor_Isolacao_Neutro & "-" & SG_Condutor_Bitola_Neutro

                            DS_V_Fase_1 = DS_Condutor_Material_Fase_1 & "-" & DS_Condutor_Isolacao_Fase_1 & "-" & DS_Condutor_Bitola_Fase_1
                            DS_V_Fase_2 = DS_Condutor_Material_Fase_2 & "-" & DS_Condutor_Isolacao_Fase_2 & "-" & DS_Condutor_Bitola_Fase_2
                            DS_V_Fase_3 = DS_Condutor_Material_Fase_3 & "-" & DS_Condutor_Isolacao_Fase_3 & "-" & DS_Condutor_Bitola_Fase_3
                            DS_V_Neutro = DS_Condutor_Material_Neutro & "-" & DS_Condutor_Isolacao_Neutro & "-" & DS_Condutor_Bitola_Neutro

                            ' Phase 1 is written with a count of the phases equal to it. For keys
                            ' A, A, B this gives "[2#A]", and later phase 3 adds "[1#B]". For keys
                            ' A, B, A it gives "[2#A]", and phase 2 adds "[1#B]". A phase is left
                            ' out only when its material code is exactly "NI".
                            If SG_Condutor_Material_Fase_1 <> "NI" Then
                                If V_Fase_1 = V_Fase_2 And V_Fase_1 = V_Fase_3 Then
                                    V_SG_Condutor = V_SG_Condutor & "[3#" & V_Fase_1 & "]"
                                    V_DS_Condutor = V_DS_Condutor & "[3#" & DS_V_Fase_1 & "]"
                                Else
                                    If V_Fase_1 = V_Fase_2 Or V_Fase_1 = V_Fase_3 Then
                                        V_SG_Condutor = V_SG_Condutor & "[2#" & V_Fase_1 & "]"
                                        V_DS_Condutor = V_DS_Condutor & "[2#" & DS_V_Fase_1 & "]"
                                    Else
                                        V_SG_Condutor = V_SG_Condutor & "[1#" & V_Fase_1 & "]"
                                        V_DS_Condutor = V_DS_Condutor & "[1#" & DS_V_Fase_1 & "]"
                                    End If
                                End If
                            End If
                            ' Phase 2 is written only when it differs from phase 1, since an equal
                            ' phase 1 has already counted it. For A, B, B phase 1 writes "[1#A]"
                            ' and this block writes "[2#B]".
                            If SG_Condutor_Material_Fase_2 <> "NI" Then
                                If V_Fase_2 <> V_Fase_1 And V_Fase_2 = V_Fase_3 Then
                                    V_SG_Condutor = V_SG_Condutor & "[2#" & V_Fase_2 & "]"
                                    V_DS_Condutor = V_DS_Condutor & "[2#" & DS_V_Fase_2 & "]"
                                Else
                                    ' Reached when phase 2 differs from phase 1 but not from phase
                                    ' 3. It is also reached when it equals phase 1, and the test
                                    ' then adds nothing.
                                    If V_Fase_2 <> V_Fase_1 And V_Fase_2 <> V_Fase_3 Then
                                        V_SG_Condutor = V_SG_Condutor & "[1#" & V_Fase_2 & "]"
                                        V_DS_Condutor = V_DS_Condutor & "[1#" & DS_V_Fase_2 & "]"
                                    End If
                                End If
                            End If
                            ' Phase 3 appears only when it matches neither other phase, because
                            ' any match was already counted by phase 1 or phase 2.
                            If SG_Condutor_Material_Fase_3 <> "NI" Then
                                If V_Fase_3 <> V_Fase_1 And V_Fase_3 <> V_Fase_2 Then
                                    V_SG_Condutor = V_SG_Condutor & "[1#" & V_Fase_3 & "]"
                                    V_DS_Condutor = V_DS_Condutor & "[1#" & DS_V_Fase_3 & "]"
                                End If
                            End If
                            ' The neutral is written in parentheses after the phase groups, with
                            ' no count.
                            If SG_Condutor_Material_Neutro <> "NI" Then
                                V_SG_Condutor = V_SG_Condutor & "(" & V_Neutro & ")"
                                V_DS_Condutor = V_DS_Condutor & "(" & DS_V_Neutro & ")"
                            End If

                            ' Only the description column is written, trimmed and cut to 255
                            ' characters before Set_String_MySql is applied, and the WHERE clause
                            ' uses the row's id read above.
                            SQL_Text = "UPDATE " & Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Condutor & " SET  `descricao` = '" _
                             & Clas_Main.Set_String_MySql(Left(Trim(V_DS_Condutor), 255)) & "' WHERE `id` = " & ID
                            ' Each row is updated right away while the recordset is still open. An
                            ' exception stops the loop, and updates already sent are not undone
                            ' here.
                            Adodb_Connection.Execute(SQL_Text)

                            .MoveNext()
                        End While
                    End If
                End If
            End With

        Catch EX As Exception
            ' The last ADO error on the connection gives the error text when there is one.
            ' SQL_Text shows whichever statement was current, either the SELECT or the UPDATE of
            ' the failing row.
            If Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & Environment.NewLine _
                         & "SQL: " & SQL_Text)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & EX.Message & Environment.NewLine _
                         & "SQL: " & SQL_Text)
            End If
        Finally
            ' Closes the recordset only if it is still open, so this also works after an early
            ' exit or a failed query.
            If Rst_1 IsNot Nothing AndAlso Rst_1.State = ADODB.ObjectStateEnum.adStateOpen Then Rst_1.Close()
            Rst_1 = Nothing
        End Try

    End Sub

#End Region

#Region "Verifica segmentos de média tensão"
    ''' <summary>
    ''' Returns True only when the connection and query succeed and every positive IDREDEPRIM is
    ''' found as `id_antigo` in the Falcon medium-voltage segment table. It returns False in every
    ''' other case, including an exception.
    ''' </summary>
    Public Function Valida_Segmento_Media_Tensao(ByRef txt_avisos As TextBox,
                                               ByRef Barra_Progresso As ToolStripProgressBar,
                                             ByRef Percentural As ToolStripStatusLabel,
                                               ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Holds the Oracle id of the current row. V_Relacao collects the unmapped ids for the
        ' final warning.
        Dim v_Segmento_Media_Tensao As Double = 0
        Dim V_Relacao As String = ""

        ' Starts True and is set False, never back to True, by a failed connection, a failed query
        ' or any unmapped id.
        Dim Flag As Boolean = True

        ' Only segments with COMPRIMENTO above zero are checked, in ascending id order, so the
        ' warning lists ids in that order.
        Dim SQL As String = "SELECT IDREDEPRIM FROM E2.REDEPRIM WHERE COMPRIMENTO > 0 ORDER BY IDREDEPRIM ASC"
        Dim Rst As New Recordset

        Try

            Seta_Avisos(txt_avisos, "Validando Segmento de Média Tensão")

            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = False Then
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Flag = False
            Else

                If Query_Consult_Oracle(SQL, Rst, False) = False Then
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Flag = False
                Else

                    With Rst
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' The first call passes the total row count and each later call
                                ' passes 1 after a row, so the bar advances once per record.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                While .EOF = False
                                    ' Null ids become 0 and, like any id at or below zero, are
                                    ' skipped by the test that follows.
                                    v_Segmento_Media_Tensao = IIf(IsDBNull(!IDREDEPRIM.Value), 0, !IDREDEPRIM.Value)
                                    If v_Segmento_Media_Tensao > 0 Then
                                        ' The Oracle id is placed unquoted in the WHERE clause as
                                        ' `id_antigo` = value. A False result from
                                        ' VerificaRegistroTabela marks the id as unmapped.
                                        If VerificaRegistroTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Clas_Objetos.CO_Table_Segmento_Media_Tensao, "`id_antigo` = " & v_Segmento_Media_Tensao) = False Then
                                            Flag = False
                                            ' A separator is added only when the list already has
                                            ' text, so ids 10 and 25 give "10, 25".
                                            V_Relacao = V_Relacao & IIf(V_Relacao.Trim <> "", ", ", "") & v_Segmento_Media_Tensao
                                        End If
                                    End If
                                    .MoveNext()
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                            End If
                            ' The recordset is closed here on the normal path. The Finally block
                            ' only releases the reference.
                            .Close()
                        End If
                    End With

                End If


            End If

            ' The list is shown in parentheses. After a connection or query failure it is printed
            ' empty, as "()".
            If Flag = False Then
                Seta_Avisos(txt_avisos, "Segmento de Média Tensão não mapeadas:" & (vbCrLf) &
                                 "(" & V_Relacao & ")")
            End If
            Return Flag
        Catch EX As Exception

            ' Errors on the Oracle connection are reported first, then those on the main
            ' connection, then the exception message, each together with the SELECT text.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count - 1).Description & Environment.NewLine _
                         & "SQL: " & SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count - 1).Description & Environment.NewLine _
                         & "SQL: " & SQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & EX.Message & Environment.NewLine _
                         & "SQL: " & SQL)
            End If

            Return False
        Finally
            ' Disconnect_Oracle runs even when Connect_Oracle failed or an exception was caught.
            Rst = Nothing
            Disconnect_Oracle()
        End Try

    End Function


#End Region


End Module
