' Copies every relay row from the Oracle table E2.RELES into the MySQL relay table, one INSERT per
' row. For each row it looks up the matching notable point, relay type, control type, connection
' phase and power type in lookup tables of the target database, and copies their id, sigla and
' descricao into the new row. The steps run in order: connect to Oracle, run the SELECT, open a
' transaction on Adodb_Connection, insert each row and commit. On any exception it reports the
' most relevant error with the last SQL built, rolls back and returns False, and the Oracle
' connection is always closed in Finally.
Imports ADODB
Imports Falcon_Sup.Clas_MySQL 'as instruções relacionadas ao uso do MySql
Imports Falcon_Sup.Clas_Oracle 'as instruções relacionadas ao uso do Oracle
Imports Falcon_Sup.Clas_Main 'as instruções usadas gerais
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Module ModImportacao

    ''' <summary>
    ''' The ByRef controls are only handed to Seta_Avisos and Progress_Bars. The result starts as
    ''' True and becomes False only when the connection fails, the query fails or an exception is
    ''' raised. An empty result set or a recordset that is not open still returns True, without a
    ''' message and without starting a transaction.
    ''' </summary>
    Public Function Importa_Reles(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        Importa_Reles = True
        ' Sql keeps the last statement built, either the Oracle SELECT or the current INSERT, so
        ' the Catch block can print the statement that was running when the error happened.
        Dim Sql As String = String.Empty
        Dim Rst_Dados As New ADODB.Recordset
        'declara váriaveis
        Dim Id_Rele As Double
        Dim FaseCon As String = String.Empty
        Dim Controle As String = String.Empty
        Dim IdPn As Double
        Dim Posicao As Integer
        Dim Tipo As String = String.Empty
        Dim Potencia, Angulo As Double
        ' A NULL source date leaves this at Nothing, which is Date.MinValue. Later checks use that
        ' value to choose CURRENT_TIMESTAMP() instead of a formatted date.
        Dim Data_Instalacao As Date
        ' The D pair comes from the relay's own symbol vertex. The F pair is read from the notable
        ' point's r_nox/r_noy in the target database. Either pair is 0 when its source is missing.
        Dim Se_DnoY, Se_DNoX, Se_FnoY, Se_FNoX As Double
        Dim Tx_Se As String = String.Empty
        Dim Tx_Un As String = String.Empty
        ' Each group of Id/Sigla/Descricao variables holds one lookup result from the target
        ' database. All three values are written into the relay row, so the new row does not need
        ' joins to show them.
        Dim Id_PN_Antigo As Double
        Dim Sigla_PN_Antigo As String = String.Empty
        Dim Descricao_PN_Antigo As String = String.Empty
        Dim Id_Tipo_Rele As Double
        Dim Sigla_Tipo_Rele As String = String.Empty
        Dim Descricao_Tipo_Rele As String = String.Empty
        Dim Id_Tipo_Controle_Rele As Double
        Dim Sigla_Tipo_Controle_Rele As String = String.Empty
        Dim Descricao_Tipo_Controle_Rele As String = String.Empty
        Dim Id_Tipo_Fase_Conexao As Double
        Dim Sigla_Tipo_Fase_Conexao As String = String.Empty
        Dim Descricao_Tipo_Fase_Conexao As String = String.Empty
        Dim Id_Tipo_Potencia_Rele As Double
        Dim Valor_Tipo_Potencia_Rele As Double
        Dim Descricao_Tipo_Potencia_Rele As String = String.Empty
        Dim Ds_Texto As String = String.Empty
        Dim Arq_Simbolo As String = String.Empty
        '
        Try
            Seta_Avisos(txt_avisos, "Importando relés")
            ' The coordinates are taken from the first vertex of SIMBOLO, so each relay gives one
            ' row, with NULL coordinates when it has no symbol geometry. The date comes back as
            ' 'YYYY-MM-DD HH24:MI:SS' text and is converted to Date on the client side.
            Sql = "SELECT " & _
                    "  P.IDRELE" & _
                    ", P.FASE" & _
                    ", P.CONTROLE" & _
                    ", P.IDPONTOSC" & _
                    ", P.POSICAO" & _
                    ", P.TIPO" & _
                    ", P.POTENCIA" & _
                    ", P.ANGULO" & _
                    ", TO_CHAR(P.DATA_IMPLANTACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMPLANTACAO" & _
                    ", (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(P.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX" & _
                    ", (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(P.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY" & _
                    ", P.TEXTO" & _
                    ", P.ARQ_SIMBOLO " & _
                    "FROM E2.RELES P " & _
                    "ORDER BY P.IDRELE ASC"
            'conecta com o banco
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                'se a consulta foi executada
                If Query_Consult_Oracle(Sql, Rst_Dados, False, True) Then
                    With Rst_Dados
                        ' When the recordset is not open, every step below is skipped and the
                        ' function still returns True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            'se existir registro
                            If .RecordCount > 0 Then
                                'seta a progresso barra
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                ' The transaction is opened only when there are rows to insert.
                                ' Every INSERT up to COMMIT belongs to it, so an error on any row
                                ' lets the Catch block roll back the whole batch rather than leave
                                ' a partial import.
                                Adodb_Connection.Execute("START TRANSACTION")
                                'laço de repetição até o fim do arquivo    
                                While .EOF = False
                                    ' Each NULL column is replaced by a neutral value: 0 for
                                    ' numeric fields and an empty string for text fields. So an
                                    ' absent source id or sigla later behaves as "not found" in
                                    ' the lookups.
                                    Id_Rele = IIf(IsDBNull(.Fields("IDRELE").Value), 0, .Fields("IDRELE").Value)
                                    FaseCon = IIf(IsDBNull(.Fields("FASE").Value), "", .Fields("FASE").Value)
                                    Controle = IIf(IsDBNull(.Fields("CONTROLE").Value), "", .Fields("CONTROLE").Value)
                                    IdPn = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    Posicao = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                                    Tipo = IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value)
                                    Potencia = IIf(IsDBNull(.Fields("POTENCIA").Value), 0, .Fields("POTENCIA").Value)
                                    Angulo = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    ' A NULL date becomes Nothing, which is Date.MinValue for a
                                    ' Date variable. That sentinel value is what the tests before
                                    ' dt_instalacao and dt_cadastro compare against.
                                    Data_Instalacao = IIf(IsDBNull(.Fields("DATA_IMPLANTACAO").Value), Nothing, .Fields("DATA_IMPLANTACAO").Value)
                                    Se_DNoX = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    Se_DnoY = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)
                                    Ds_Texto = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    Arq_Simbolo = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)
                                    '
                                    Id_PN_Antigo = Get_Value_Field_Table("`id`", CO_Table_Ponto_Notavel, "`id_antigo`= " & CStr(IdPn), 0, Integracao.BD_Falcon, False, False)
                                    ' Id_PN_Antigo is the new id of the notable point whose
                                    ' id_antigo equals the source IDPONTOSC, or 0 when there is no
                                    ' match. Every lookup keyed by it then searches for id = 0 and
                                    ' gets its default. For example, an IDPONTOSC with no migrated
                                    ' point gives sigla "", descricao "", coordinates 0/0, and
                                    ' NULL in id_ponto_notavel.
                                    Sigla_PN_Antigo = Get_Value_Field_Table("`sigla`", CO_Table_Ponto_Notavel, "`id` = " & CStr(Id_PN_Antigo), "", Integracao.BD_Falcon, False, False)
                                    Descricao_PN_Antigo = Get_Value_Field_Table("`descricao`", CO_Table_Ponto_Notavel, "`id` = " & CStr(Id_PN_Antigo), "", Integracao.BD_Falcon, False, False)
                                    Se_FNoX = Get_Value_Field_Table("`r_nox`", CO_Table_Ponto_Notavel, "`id` = " & CStr(Id_PN_Antigo), 0, Integracao.BD_Falcon, False, False)
                                    Se_FnoY = Get_Value_Field_Table("`r_noy`", CO_Table_Ponto_Notavel, "`id` = " & CStr(Id_PN_Antigo), 0, Integracao.BD_Falcon, False, False)
                                    ' Type, control and phase are matched by their sigla text
                                    ' after Set_String_MySql escapes it. Power is matched by exact
                                    ' numeric equality on valor. The second and third lookup of
                                    ' each group re-read the row by the id just found, so the
                                    ' stored sigla and descricao come from the target table, not
                                    ' from the source text.
                                    Id_Tipo_Rele = Get_Value_Field_Table("`id`", CO_Table_Tipo_Rele, "`sigla`= '" & Set_String_MySql(Tipo, False) & "'", 0, Integracao.BD_Falcon, False, False)
                                    Sigla_Tipo_Rele = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Rele, "`id` = " & CStr(Id_Tipo_Rele), "", Integracao.BD_Falcon, False, False)
                                    Descricao_Tipo_Rele = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Rele, "`id` = " & CStr(Id_Tipo_Rele), "", Integracao.BD_Falcon, False, False)
                                    Id_Tipo_Controle_Rele = Get_Value_Field_Table("`id`", CO_Table_Tipo_Controle_Rele, "`sigla`= '" & Set_String_MySql(Controle, False) & "'", 0, Integracao.BD_Falcon, False, False)
                                    Sigla_Tipo_Controle_Rele = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Controle_Rele, "`id` = " & CStr(Id_Tipo_Controle_Rele), "", Integracao.BD_Falcon, False, False)
                                    Descricao_Tipo_Controle_Rele = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Controle_Rele, "`id` = " & CStr(Id_Tipo_Controle_Rele), "", Integracao.BD_Falcon, False, False)
                                    Id_Tipo_Fase_Conexao = Get_Value_Field_Table("`id`", CO_Table_Tipo_Fase_Conexao, "`sigla`= '" & Set_String_MySql(FaseCon, False) & "'", 0, Integracao.BD_Falcon, False, False)
                                    Sigla_Tipo_Fase_Conexao = Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Fase_Conexao, "`id` = " & CStr(Id_Tipo_Fase_Conexao), "", Integracao.BD_Falcon, False, False)
                                    Descricao_Tipo_Fase_Conexao = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Fase_Conexao, "`id` = " & CStr(Id_Tipo_Fase_Conexao), "", Integracao.BD_Falcon, False, False)
                                    Id_Tipo_Potencia_Rele = Get_Value_Field_Table("`id`", CO_Table_Tipo_Potencia_Rele, "`valor`= " & Set_Double_MySql(Potencia), 0, Integracao.BD_Falcon, False, False)
                                    Valor_Tipo_Potencia_Rele = Get_Value_Field_Table("`valor`", CO_Table_Tipo_Potencia_Rele, "`id` = " & CStr(Id_Tipo_Potencia_Rele), 0, Integracao.BD_Falcon, False, False)
                                    Descricao_Tipo_Potencia_Rele = Get_Value_Field_Table("`descricao`", CO_Table_Tipo_Potencia_Rele, "`id` = " & CStr(Id_Tipo_Potencia_Rele), "", Integracao.BD_Falcon, False, False)
                                    ' Tx_Se joins the three siglas with single spaces. For
                                    ' example, type "A", control "B" and phase "C" give "A B C".
                                    ' An unresolved part is an empty string, so type "A" with no
                                    ' control and phase "C" gives "A  C". Tx_Un is built the same
                                    ' way from the descricao values.
                                    Tx_Se = Sigla_Tipo_Rele & " " & Sigla_Tipo_Controle_Rele & " " & Sigla_Tipo_Fase_Conexao
                                    Tx_Un = Descricao_Tipo_Rele & " " & Descricao_Tipo_Controle_Rele & " " & Descricao_Tipo_Fase_Conexao
                                    ' The values must follow the column list exactly. id_antigo is
                                    ' the source IDRELE, or NULL when it is 0. Each lookup id is
                                    ' written as NULL when it is 0. padrao and ativo are the
                                    ' literals 0 and 1. The date columns dt_instalacao,
                                    ' dt_retirado and dt_cadastro are appended below, and the
                                    ' three user columns are still missing here.
                                    Sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Reles & vbNewLine &
                                        "(`id_antigo`,`sigla`,`descricao`" & vbNewLine &
                                        ",`id_tipo_rele`,`sg_tipo_rele`,`ds_tipo_rele`" & vbNewLine &
                                        ",`id_tipo_controle_rele`,`sg_tipo_controle_rele`,`ds_tipo_controle_rele`" & vbNewLine &
                                        ",`id_tipo_fase_conexao`,`sg_tipo_fase_conexao`,`ds_tipo_fase_conexao`" & vbNewLine &
                                        ",`id_tipo_potencia_rele`,`vl_tipo_potencia_rele`,`ds_tipo_potencia_rele`" & vbNewLine &
                                        ",`id_ponto_notavel`,`sg_ponto_notavel`,`ds_ponto_notavel`,`posicao`" & vbNewLine &
                                        ",`f_nox`,`f_noy`,`d_nox`,`d_noy`,`d_angulo`" & vbNewLine &
                                        ",`texto`,`arquivo_simbologia`,`padrao`,`ativo`,`dt_instalacao`,`dt_retirado`" & vbNewLine &
                                        ",`dt_cadastro`,`id_usuario`,`ds_usuario`,`data_hora_usuario`) VALUES(" & vbNewLine &
                                        IIf(Id_Rele > 0, Id_Rele, "NULL") & ",'" & Set_String_MySql(Tx_Se, False) & "'" & ",'" & Set_String_MySql(Tx_Un, False) & "'" & vbNewLine &
                                        "," & IIf(Id_Tipo_Rele > 0, Id_Tipo_Rele, "NULL") & "," & Set_String_MySql_Id(Id_Tipo_Rele, Sigla_Tipo_Rele, True) & "," & Set_String_MySql_Id(Id_Tipo_Rele, Descricao_Tipo_Rele, True) & vbNewLine &
                                        "," & IIf(Id_Tipo_Controle_Rele > 0, Id_Tipo_Controle_Rele, "NULL") & "," & Set_String_MySql_Id(Id_Tipo_Controle_Rele, Sigla_Tipo_Controle_Rele, True) & "," & Set_String_MySql_Id(Id_Tipo_Controle_Rele, Descricao_Tipo_Controle_Rele, True) & vbNewLine &
                                        "," & IIf(Id_Tipo_Fase_Conexao > 0, Id_Tipo_Fase_Conexao, "NULL") & "," & Set_String_MySql_Id(Id_Tipo_Fase_Conexao, Sigla_Tipo_Fase_Conexao, True) & "," & Set_String_MySql_Id(Id_Tipo_Fase_Conexao, Descricao_Tipo_Fase_Conexao, True) & vbNewLine &
                                        "," & IIf(Id_Tipo_Potencia_Rele > 0, Id_Tipo_Potencia_Rele, "NULL") & "," & Set_Double_MySql(Valor_Tipo_Potencia_Rele) & "," & Set_String_MySql_Id(Id_Tipo_Potencia_Rele, Descricao_Tipo_Potencia_Rele, True) & vbNewLine &
                                        "," & IIf(Id_PN_Antigo > 0, Id_PN_Antigo, "NULL") & "," & Set_String_MySql_Id(Id_PN_Antigo, Sigla_PN_Antigo, True) & "," & Set_String_MySql_Id(Id_PN_Antigo, Descricao_PN_Antigo, True) & "," & Posicao & vbNewLine &
                                        "," & Set_Double_MySql(Se_FNoX) & "," & Set_Double_MySql(Se_FnoY) & "," & Set_Double_MySql(Se_DNoX) & "," & Set_Double_MySql(Se_DnoY) & "," & Set_Double_MySql(Angulo) & vbNewLine &
                                        ",'" & Set_String_MySql(Ds_Texto, False) & "'" & ",'" & Set_String_MySql(Arq_Simbolo, False) & "'" & ",0,1"
                                    ' dt_instalacao gets the source installation date when there
                                    ' is one, otherwise the server's current time.
                                    If Data_Instalacao <> Date.MinValue Then
                                        Sql = Sql & ", '" & Set_Date_MySql(Data_Instalacao, True) & "'"
                                    Else
                                        Sql = Sql & ",CURRENT_TIMESTAMP()"
                                    End If
                                    ' dt_retirado always receives the fixed date 01/01/1900,
                                    ' formatted through Set_Date_MySql with False as its second
                                    ' argument rather than True.
                                    Sql = Sql & ",'" & Set_Date_MySql("01/01/1900", False) & "'" & vbNewLine
                                    ' dt_cadastro repeats the same choice as dt_instalacao, so
                                    ' both columns always hold the same value for a given row.
                                    If Data_Instalacao <> Date.MinValue Then
                                        Sql = Sql & ", '" & Set_Date_MySql(Data_Instalacao, True) & "'"
                                    Else
                                        Sql = Sql & ",CURRENT_TIMESTAMP()"
                                    End If
                                    ' At this point the values id_usuario, ds_usuario and
                                    ' data_hora_usuario are still missing, so the text from
                                    ' Set_User_Table_Name must supply them before the closing
                                    ' parenthesis.
                                    Sql = Sql & vbNewLine & Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    ' If an INSERT fails, control jumps to Catch before MoveNext
                                    ' runs, and Sql still holds the failing statement for the
                                    ' message.
                                    Adodb_Connection.Execute(Sql)
                                    ' Without MoveNext the loop would never reach EOF. The
                                    ' progress bar is advanced by one step after each row.
                                    .MoveNext()
                                    'atualiza a progresso barra
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While

                                ' COMMIT is reached only when every INSERT in the loop has
                                ' succeeded.
                                Adodb_Connection.Execute("COMMIT")
                                Seta_Avisos(txt_avisos, "[OK] Importação relés finaliza.")
                            End If
                            ' The recordset is closed only on the path where it was open. A
                            ' recordset that was never opened is just released in Finally.
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Importa_Reles = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Importa_Reles = False
            End If
        Catch ex As Exception
            ' Oracle provider errors are checked first, then errors on the target connection, and
            ' only then the .NET exception message. In each collection the last error entry is the
            ' one reported.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine &
                            "SQL: " & Sql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine &
                            "SQL: " & Sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine &
                            "SQL: " & Sql)
            End If
            ' ROLLBACK runs on every exception path. This includes failures in the Oracle query or
            ' before START TRANSACTION, when no transaction on the target has been opened.
            Adodb_Connection.Execute("ROLLBACK")
            Return False
        Finally
            ' Finally also runs after the Return False in Catch. It releases the recordset
            ' reference and closes the Oracle connection but leaves Adodb_Connection open.
            Rst_Dados = Nothing
            Disconnect_Oracle()
        End Try
    End Function

End Module
