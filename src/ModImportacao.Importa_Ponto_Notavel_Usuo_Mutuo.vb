' Copies the links between notable points and mutual-use companies from the Oracle table
' E2.USOMUTUO_PC into the Falcon ponto_notavel_usuo_mutuo table. One function reads the Oracle
' rows. For each row it looks up the matching notable point and company in Falcon tables, builds
' one INSERT and runs it on Adodb_Connection, then issues COMMIT. Progress and status messages go
' to the controls passed in by the caller. The Oracle connection is released in Finally on every
' path, and any exception sends ROLLBACK on Adodb_Connection.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_IO
Imports Falcon_Sup.Clas_Excel
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Oracle
Imports System.Data.OleDb

Partial Public Module ModImportacao

#Region "IMPORTACAO PONTO NOTAVEL USUO MUTUO"
    ''' <summary>
    ''' Returns True when all rows are inserted or when the query returns no rows, and False when
    ''' the connection or query fails or an exception is raised.
    ''' </summary>
    Function Importa_Ponto_Notavel_Usuo_Mutuo(ByRef txt_avisos As TextBox,
                                              ByRef Barra_Progresso As ToolStripProgressBar,
                                              ByRef Percentural As ToolStripStatusLabel,
                                              ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Starts as True, so an empty result set still counts as success even though no message is
        ' shown.
        Dim Flag As Boolean = True

        ' Receives the Oracle IDPONTOSC value, which is matched against the id_antigo column of
        ' the notable point table.
        Dim Id_Antigo As Double = 0
        Dim Idusomutuopc As Double = 0
        Dim Idusomutuo As String = String.Empty
        Dim Data_Instalacao As Date = Nothing

        Dim id_ponto_notavel As Double = 0
        Dim sg_ponto_notavel As String = String.Empty
        Dim ds_ponto_notavel As String = String.Empty

        Dim id_empresa_usuo_mutuo As Double = 0
        Dim sg_empresa_usuo_mutuo As String = String.Empty
        Dim ds_empresa_usuo_mutuo As String = String.Empty

        Dim SQL_COM As String = String.Empty

        Dim Rst_Oracle As New ADODB.Recordset
        Dim Rst As ADODB.Recordset

        Try
            Seta_Avisos(txt_avisos, "Importando ponto_notavel_usuo_mutuo")

            SQL_COM = "SELECT " & _
                      " IDUSOMUTUOPC, IDPONTOSC, IDUSOMUTUO, TO_CHAR(DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO" & _
                       " FROM E2.USOMUTUO_PC" & _
                      " WHERE IDUSOMUTUO IS NOT NULL" & _
                   " ORDER BY IDUSOMUTUOPC ASC"

            If (Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password)) = True Then
                If (Query_Consult_Oracle(SQL_COM, Rst_Oracle, False, True)) = True Then
                    Rst = Rst_Oracle
                    If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then
                        ' RecordCount sets the progress bar maximum. With zero rows the loop and
                        ' the COMMIT are both skipped, but Rst is still closed.
                        If Rst.RecordCount > 0 Then
                            Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, Rst.RecordCount)

                            While Not Rst.EOF

                                ' IIf evaluates both branches before choosing, and it turns DBNull
                                ' into 0, "" or Nothing for each field.
                                Idusomutuopc = IIf(IsDBNull(Rst.Fields("IDUSOMUTUOPC").Value) = True, 0, Rst.Fields("IDUSOMUTUOPC").Value) '"IDUSOMUTUOPC"
                                Id_Antigo = IIf(IsDBNull(Rst.Fields("IDPONTOSC").Value) = True, 0, Rst.Fields("IDPONTOSC").Value) '"IDPONTOSC"
                                Idusomutuo = IIf(IsDBNull(Rst.Fields("IDUSOMUTUO").Value) = True, "", Rst.Fields("IDUSOMUTUO").Value) '"IDUSOMUTUO"
                                Data_Instalacao = IIf(IsDBNull(Rst.Fields("DATA_INSTALACAO").Value) = True, Nothing, Rst.Fields("DATA_INSTALACAO").Value) '"DATA_INSTALACAO"

                                ' An unmatched id_antigo gives 0. The following lookups then
                                ' search for id = 0 and fall back to "".
                                id_ponto_notavel = CDbl(GetValorCampoTabela("id", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "id_antigo = " & Id_Antigo, 0, False))
                                sg_ponto_notavel = GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "id = " & id_ponto_notavel, "", False)
                                ds_ponto_notavel = GetValorCampoTabela("descricao", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "id = " & id_ponto_notavel, "", False)

                                ' The company is found by its sigla, which must equal the Oracle
                                ' IDUSOMUTUO text escaped by Set_String_MySql.
                                id_empresa_usuo_mutuo = GetValorCampoTabela("id", Integracao.BD_Falcon & "." & CO_Table_Empresa_Usuo_Mutuo, "sigla = '" & Set_String_MySql(Idusomutuo, True) & "'", 0, False)
                                sg_empresa_usuo_mutuo = GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Empresa_Usuo_Mutuo, "id = " & id_empresa_usuo_mutuo, "", False)
                                ds_empresa_usuo_mutuo = GetValorCampoTabela("descricao", Integracao.BD_Falcon & "." & CO_Table_Empresa_Usuo_Mutuo, "id = " & id_empresa_usuo_mutuo, "", False)

                                ' A resolved id of 0 is written as NULL. For example, a point not
                                ' found in Falcon gives NULL in id_ponto_notavel. padrao is always
                                ' 0, ativo is 1 and dt_cadastro is the current time. The statement
                                ' is left open until the date value is appended.
                                SQL_COM = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel_Usuo_Mutuo & "(" & _
                                          " `id_ponto_notavel`," & _
                                          "`sg_ponto_notavel`," & _
                                          "`ds_ponto_notavel`," & _
                                          " `id_empresa_usuo_mutuo`," & _
                                          "`sg_empresa_usuo_mutuo`," & _
                                          "`ds_empresa_usuo_mutuo`," & _
                                          " `padrao`," & _
                                          "`ativo`," & _
                                          "`dt_cadastro`," & _
                                          "`dt_instalacao`" & _
                                          ") VALUES(  " & _
                                          " " & IIf(id_ponto_notavel > 0, id_ponto_notavel, "NULL") & ", " & _
                                          " " & Set_String_MySql_Id(id_ponto_notavel, sg_ponto_notavel, False) & ", " & _
                                          " " & Set_String_MySql_Id(id_ponto_notavel, ds_ponto_notavel, False) & ", " & _
                                          " " & IIf(id_empresa_usuo_mutuo > 0, id_empresa_usuo_mutuo, "NULL") & ", " & _
                                          " " & Set_String_MySql_Id(id_empresa_usuo_mutuo, sg_empresa_usuo_mutuo, False) & ", " & _
                                          " " & Set_String_MySql_Id(id_empresa_usuo_mutuo, ds_empresa_usuo_mutuo, False) & ", " & _
                                          "0, 1, CURRENT_TIMESTAMP()," & _
                                          ""

                                ' Comparing a Date with Nothing compares it with the default Date
                                ' value. That default only occurs when the source column was null.
                                If Data_Instalacao <> Nothing Then
                                    SQL_COM = SQL_COM & "'" & Set_Date_MySql(Data_Instalacao, True) & "');"
                                Else
                                    ' With no source date, dt_instalacao gets the insert time, the
                                    ' same as dt_cadastro.
                                    SQL_COM = SQL_COM & "CURRENT_TIMESTAMP());"
                                End If

                                ' Runs one statement per row. A failure here leaves the loop and
                                ' goes to Catch with SQL_COM still holding that statement.
                                Adodb_Connection.Execute(SQL_COM)

                                Rst.MoveNext()
                                ' Moves the progress bar forward one step per processed row.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                            End While

                            '' Grava a Efetivação da Transação:
                            Adodb_Connection.Execute("COMMIT")

                            Seta_Avisos(txt_avisos, "[OK] Importação ponto_notavel_usuo_mutuo finalizada.")
                            Flag = True
                        End If

                        '' Fecha a tabela de propriedades:
                        Rst.Close()
                    End If
                    Rst = Nothing
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Flag = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Flag = False
            End If

            Return Flag

        Catch ex As Exception

            ' Shows the most recent Oracle driver error first, then the most recent error on the
            ' main connection, and otherwise the exception message. Each is followed by the last
            ' SQL that was built.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL_COM)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & SQL_COM)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & SQL_COM)
            End If

            '' Desfaz Transações
            Adodb_Connection.Execute("ROLLBACK")

            ' The Finally block still runs after this Return, so Oracle is disconnected on the
            ' error path as well.
            Return False

        Finally

            ' Clears the recordset reference and disconnects Oracle after success, after a failed
            ' connection or query, and after an exception.
            Rst_Oracle = Nothing
            Disconnect_Oracle()

        End Try

    End Function
#End Region

End Module
