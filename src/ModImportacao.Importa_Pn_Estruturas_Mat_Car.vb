' Copies every row of the Oracle table E2.CARAC_MATERIAIS into the MySQL
' structure–material–characteristic table, one INSERT per source row. For each row it translates
' the old Oracle keys into MySQL ids by querying the MySQL structure, characteristic and material
' tables. It also copies the sigla, descricao, unit and group fields of the matched characteristic
' and material into the new record. Progress goes to the status strip controls and messages go to
' the textbox. The Oracle connection is opened first and closed in Finally, and the MySQL inserts
' are committed once after the loop or rolled back if any exception occurs.
Imports System.Windows.Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL

Partial Public Module ModImportacao
#Region "Rotinas Datatabase AMBIENTE ORACLE -> MYSQL"

    ''' <summary>
    ''' Returns True when the import finishes and False when the connection, the query or any insert
    ''' fails. The ByRef controls are only handed on to Seta_Avisos and Progress_Bars for display.
    ''' </summary>
    Public Function Importa_Pn_Estruturas_Mat_Car(ByRef txt_avisos As TextBox, _
                                        ByRef Barra_Progresso As ToolStripProgressBar, _
                                        ByRef Percentural As ToolStripStatusLabel, _
                                        ByRef Informativo As ToolStripStatusLabel) As Boolean

        ' Starts as True, so a recordset that is not open or has no rows returns True without a
        ' message and without a COMMIT.
        Dim retorno As Boolean = True

        ' The C_ variables hold the raw values of the current Oracle row; each one is replaced
        ' with an empty string, 0 or "N" when the column is DBNull.
        Dim C_IDCARACPOSTES As String = String.Empty
        Dim C_IDESTRUTURA As String = String.Empty
        ' IDMATERIAL is an old Oracle key, matched later against id_antigo in the MySQL material
        ' table.
        Dim C_IDMATERIAL As Double = 0
        Dim C_NIVEL As Integer = 0
        Dim C_NOFASES As Integer = 0
        Dim C_QTDE As Double = 0
        ' A null COM_NEUTRO becomes "N", which is later written as neutro = 0.
        Dim C_COM_NEUTRO As String = String.Empty

        '-------------------------------------------------------------------------------------------------
        Dim Cod_Antigo As Double = 0
        ' The new_ values are recomputed for every source row from MySQL lookups; an id of 0 means
        ' the lookup found nothing, given the 0 default passed to GetValorCampoTabela.
        Dim new_Id_Estrutura As Double = 0
        Dim new_Id_Caracteristica As Double = 0
        Dim new_Sg_Caracteristica As String = String.Empty
        Dim new_Ds_Caracteristica As String = String.Empty

        ' Material, unit and group values are all read from the same material row, which is
        ' selected by new_Id_Estrutura_Material.
        Dim new_Id_Estrutura_Material As Double = 0
        Dim new_Sg_Estrutura_Material As String = String.Empty
        Dim new_Ds_Estrutura_Material As String = String.Empty

        Dim new_Id_Unidade_Material As Double = 0
        Dim new_Sg_Unidade_Material As String = String.Empty
        Dim new_Ds_Unidade_Material As String = String.Empty

        Dim new_Id_Grupo_Material As Double = 0
        Dim new_Sg_Grupo_Material As String = String.Empty
        Dim new_Ds_Grupo_Material As String = String.Empty

        Dim mysql As String = String.Empty
        Dim rs As New ADODB.Recordset

        '-------------------------------------------------------------------------------------------------
        Try
            '---------------------------------------------------------------------------------------------
            Call Seta_Avisos(txt_avisos, "Importando pn_estruturas_mat_car")

            ' There is no WHERE clause, so the whole source table is read. Nothing in this routine
            ' checks for rows already imported, so each run inserts one MySQL row per Oracle row.
            mysql = "SELECT " & _
                      " IDCARACPOSTES, IDESTRUTURA, IDMATERIAL, NIVEL, NOFASES, QTDE, COM_NEUTRO " & _
                      "FROM E2.CARAC_MATERIAIS"

            '---------------------------------------------------------------------------------------------
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True Then
                '-----------------------------------------------------------------------------------------
                If Query_Consult_Oracle(mysql, rs, False, True) = True Then

                    With rs
                        '-------------------------------------------------------------------------------------
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' Called once with 0 and the total row count before the loop, and
                                ' then with 1 and 0 after each row, to move the progress display
                                ' forward.
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                Do While Not .EOF
                                    ' IIf evaluates both branches, so the field is read twice. The
                                    ' resulting Object is converted on assignment, and a value
                                    ' that cannot be converted throws, which sends control to the
                                    ' Catch and its ROLLBACK.
                                    C_IDCARACPOSTES = IIf(IsDBNull(.Fields("IDCARACPOSTES").Value) = True, "", .Fields("IDCARACPOSTES").Value)
                                    C_IDESTRUTURA = IIf(IsDBNull(.Fields("IDESTRUTURA").Value) = True, "", .Fields("IDESTRUTURA").Value)
                                    C_IDMATERIAL = IIf(IsDBNull(.Fields("IDMATERIAL").Value) = True, 0, .Fields("IDMATERIAL").Value)
                                    C_NIVEL = IIf(IsDBNull(.Fields("NIVEL").Value) = True, 0, .Fields("NIVEL").Value)
                                    C_NOFASES = IIf(IsDBNull(.Fields("NOFASES").Value) = True, 0, .Fields("NOFASES").Value)
                                    C_QTDE = IIf(IsDBNull(.Fields("QTDE").Value) = True, 0, .Fields("QTDE").Value)
                                    ' Only a missing value becomes "N"; an empty or blank string
                                    ' is still handled later by the Trim = "" test.
                                    C_COM_NEUTRO = IIf(IsDBNull(.Fields("COM_NEUTRO").Value) = True, "N", .Fields("COM_NEUTRO").Value)

                                    '---------------------------------------------------------------------
                                    new_Id_Estrutura = GetValorCampoTabela("id", _
                                                                       Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas, _
                                                                       "sigla = '" & Set_String_MySql(C_IDESTRUTURA, True) & "'", _
                                                                       0, False)

                                    ' The characteristic id is mapped by
                                    ' Get_Caracteristica_Seldavio from the old IDCARACPOSTES code;
                                    ' 0 is passed as its second argument.
                                    new_Id_Caracteristica = Get_Caracteristica_Seldavio(C_IDCARACPOSTES, 0)

                                    ' Sigla and descricao are fetched in two separate queries
                                    ' against the same characteristic id.
                                    new_Sg_Caracteristica = GetValorCampoTabela("sigla", _
                                                                              Integracao.BD_Falcon & "." & CO_Table_Caracteristica, _
                                                                              "id = " & new_Id_Caracteristica, _
                                                                              "", False)

                                    new_Ds_Caracteristica = GetValorCampoTabela("descricao", _
                                                                               Integracao.BD_Falcon & "." & CO_Table_Caracteristica, _
                                                                               "id = " & new_Id_Caracteristica, _
                                                                               "", False)
                                    '---------------------------------------------------------------------
                                    new_Id_Estrutura_Material = GetValorCampoTabela("id", _
                                                                       Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                       "id_antigo = " & C_IDMATERIAL, _
                                                                       0, False)

                                    new_Sg_Estrutura_Material = GetValorCampoTabela("sigla", _
                                                                              Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                              "id = " & new_Id_Estrutura_Material, _
                                                                              "", False)

                                    new_Ds_Estrutura_Material = GetValorCampoTabela("descricao", _
                                                                               Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                               "id = " & new_Id_Estrutura_Material, _
                                                                               "", False)

                                    ' Unit and group ids and texts come from columns stored on the
                                    ' material row itself, not from separate unit or group tables.
                                    new_Id_Unidade_Material = GetValorCampoTabela("id_pn_unidade_material", _
                                                                       Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                       "id = " & new_Id_Estrutura_Material, _
                                                                       0, False)

                                    new_Sg_Unidade_Material = GetValorCampoTabela("sg_pn_unidade_material", _
                                                                              Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                              "id = " & new_Id_Estrutura_Material, _
                                                                              "", False)

                                    new_Ds_Unidade_Material = GetValorCampoTabela("ds_pn_unidade_material", _
                                                                               Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                               "id = " & new_Id_Estrutura_Material, _
                                                                               "", False)

                                    new_Id_Grupo_Material = GetValorCampoTabela("id_pn_grupo_material", _
                                                                       Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                       "id = " & new_Id_Estrutura_Material, _
                                                                       0, False)

                                    new_Sg_Grupo_Material = GetValorCampoTabela("sg_pn_grupo_material", _
                                                                              Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                              "id = " & new_Id_Estrutura_Material, _
                                                                              "", False)

                                    new_Ds_Grupo_Material = GetValorCampoTabela("ds_pn_grupo_material", _
                                                                               Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, _
                                                                               "id = " & new_Id_Estrutura_Material, _
                                                                               "", False)
                                    '------------------------------------------------------------------------
                                    mysql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas_Mat_Car & "( " & _
                                                "`id_pn_estruturas`, `id_caracteristica`,`sg_caracteristica`,`ds_caracteristica`, " & _
                                                "`id_pn_estrutura_material`,`sg_pn_estrutura_material`,`ds_pn_estrutura_material`, " & _
                                                "`id_pn_unidade_material`,`sg_pn_unidade_material`,`ds_pn_unidade_material`, " & _
                                                "`id_pn_grupo_material`,`sg_pn_grupo_material`,`ds_pn_grupo_material`, " & _
                                                "`qt_material`, `nivel`, `qt_fases`, `neutro`, `padrao`,`ativo`,`dt_cadastro`, " & _
                                                "`id_usuario`, `ds_usuario`, `data_hora_usuario`) " & _
                                                "VALUES(" & new_Id_Estrutura & ",  " & _
                                                         IIf(new_Id_Caracteristica > 0, new_Id_Caracteristica, "NULL") & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Caracteristica, new_Sg_Caracteristica, False) & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Caracteristica, new_Ds_Caracteristica, False) & ",  " & _
                                                         IIf(new_Id_Estrutura_Material > 0, new_Id_Estrutura_Material, "NULL") & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Estrutura_Material, new_Sg_Estrutura_Material, False) & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Estrutura_Material, new_Ds_Estrutura_Material, False) & ",  " & _
                                                         IIf(new_Id_Unidade_Material > 0, new_Id_Unidade_Material, "NULL") & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Unidade_Material, new_Sg_Unidade_Material, False) & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Unidade_Material, new_Ds_Unidade_Material, False) & ",  " & _
                                                         IIf(new_Id_Grupo_Material > 0, new_Id_Grupo_Material, "NULL") & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Grupo_Material, new_Sg_Grupo_Material, False) & ",  " & _
                                                         Set_String_MySql_Id(new_Id_Grupo_Material, new_Ds_Grupo_Material, False) & ",  " & _
                                                         Set_Double_MySql(C_QTDE) & ",  " & _
                                                         C_NIVEL & ",  " & C_NOFASES & ",  " & _
                                                         IIf(C_COM_NEUTRO.Trim = "" OrElse C_COM_NEUTRO.Trim.Substring(0, 1) = "N", 0, 1) & ", 0, 1, CURRENT_TIMESTAMP()"

                                    ' Set_User_Table_Name must supply the values for the three
                                    ' trailing user columns named in the column list, and this is
                                    ' the only place the closing parenthesis is added.
                                    mysql &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    '------------------------------------------------------------------------
                                    Adodb_Connection.Execute(mysql)

                                    ' The cursor moves forward before the progress update, so the
                                    ' counter reflects rows already inserted.
                                    .MoveNext()

                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop
                                '---------------------------------------------------------------------------
                                Adodb_Connection.Execute("COMMIT")
                                ' The COMMIT just above runs only after every row is inserted. An
                                ' exception on any row skips it and reaches the ROLLBACK in the
                                ' Catch, so partial imports are not committed by this routine.
                                Call Seta_Avisos(txt_avisos, "[OK] Importação pn_estruturas_mat_car finalizada.")
                                retorno = True
                            End If

                            ' The recordset is closed only when it was found open; it is released
                            ' in Finally either way.
                            .Close()
                        End If

                    End With
                    '-------------------------------------------------------------------------------------
                Else
                    ' The query failed while the Oracle connection is still open; the Finally
                    ' block disconnects it.
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    retorno = False
                End If
                '-----------------------------------------------------------------------------------------
            Else
                ' If the connection fails, no query is sent and nothing is written to MySQL.
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                retorno = False
            End If
            '---------------------------------------------------------------------------------------------
            Return retorno

        Catch ex As Exception
            '-----------------------------------------------------------------------------------------
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' Errors from the Oracle connection are reported first, then those from the MySQL
                ' connection, then the .NET exception message. Only the last entry of each Errors
                ' collection is shown. The SQL attached is whatever mysql held last, which is
                ' either the SELECT or the INSERT that failed.
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbCrLf & "SQL: " & mysql)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbCrLf & "SQL: " & mysql)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbCrLf & "SQL: " & mysql)
            End If
            ' Rolls back any inserts made in this run on the MySQL connection before returning
            ' False.
            Adodb_Connection.Execute("ROLLBACK")
            Return False

        Finally
            '---------------------------------------------------------------------------------------------
            rs = Nothing
            ' Runs on every path, including the Return inside Try and the Catch. Only Oracle is
            ' disconnected; the MySQL connection is left open for the caller.
            Call Disconnect_Oracle()
            '---------------------------------------------------------------------------------------------
        End Try

    End Function

#End Region
End Module
