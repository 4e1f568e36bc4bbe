' Copies two sets of link rows from the Oracle schema E2 into tables under Integracao.BD_Falcon:
' materials of active structures go into the structure-material link table, and the structures
' attached to each point in ESTRUTURAS_PC go into ponto_notavel_estruturas. Both functions follow
' the same path. Each opens the Oracle connection and runs one SELECT into an ADODB recordset. For
' each row it turns the legacy keys into target ids, copies the matching sigla and descricao
' through separate single-value lookups, and runs one INSERT on Adodb_Connection. A COMMIT follows
' the loop and a ROLLBACK follows any exception. Structures, materials and points must already be
' in the target, because an unmatched key is written as NULL.
Imports Falcon_Cad.Clas_Conta_Assinante
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Menssagem
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_String
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys
Imports Falcon_Sup.Clas_Utilitarios

Partial Public Module ModImportacao
    '*--------------------------------------------------------------------------------------------------
    Public Function Importa_Pn_Estruturas_Mat(ByRef txt_avisos As TextBox, _
                                             ByRef Barra_Progresso As ToolStripProgressBar, _
                                             ByRef Percentural As ToolStripStatusLabel, _
                                             ByRef Informativo As ToolStripStatusLabel) As Boolean

        '* Variavel para controle de erro.
        Importa_Pn_Estruturas_Mat = True

        '* Declaração de variaveis para receber valores.
        Dim xidestrutura As String = String.Empty
        ' xidmaterial keeps the legacy Oracle material id; a NULL IDMATERIAL is held as 0, and the
        ' lookup then searches with that 0.
        Dim xidmaterial As Double = 0.0
        Dim xqtde As Double = 0.0
        ' Resolved target ids; any of them that is not above 0 is written as SQL NULL in the
        ' INSERT instead of a number.
        Dim xid_pn_estruturas As Double = 0.0
        Dim xid_pn_estruturas_mat As Double = 0.0
        ' Text copied from the resolved rows so that each link row carries sigla and descricao
        ' next to its ids; these lookups pass an empty string as their fallback value.
        Dim xsg_pn_estruturas_mat As String = String.Empty
        Dim xds_pn_estruturas_mat As String = String.Empty
        Dim xid_pn_unidade_material As Double = 0
        Dim xsg_pn_unidade_material As String = String.Empty
        Dim xds_pn_unidade_material As String = String.Empty
        Dim xid_pn_grupo_material As Double = 0
        Dim xsg_pn_grupo_material As String = String.Empty
        Dim xds_pn_grupo_material As String = String.Empty


        '* SQl de importação.
        Dim select_syscad As String = String.Empty

        '* Criando objeto de consulta ao banco de dados.
        Dim _Rst As New ADODB.Recordset

        ' An exception raised while connecting, querying or inside the row loop goes to the Catch.
        ' The Finally block then disconnects Oracle on every path, including the early returns of
        ' False when connecting or querying fails.
        Try


            ' The notice is posted before connecting, so the log names the running import even
            ' when the connection fails.
            Seta_Avisos(txt_avisos, "Importando pn_estruturas_mat")

            '* Montando sql de consulta para catalogos e materiais
            '* Isso deverar ser executado depois da importação dos catalogos
            '* e dos materiais.
            select_syscad = "SELECT  " & _
                            "IDESTRUTURA, " & _
                            "IDMATERIAL, " & _
                            "QTDE " & _
                            "FROM E2.ESTRUTURAS_MATERIAIS " & _
                            "WHERE EXISTS(SELECT * FROM E2.ESTRUTURAS WHERE ESTRUTURAS.IDESTRUTURA = ESTRUTURAS_MATERIAIS.IDESTRUTURA AND ESTRUTURAS.ATIVO = 'S')"


            '* Conectando com o banco de dados.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then


                '* Executando SQL.
                If Query_Consult_Oracle(select_syscad, _Rst, False, True) Then

                    With _Rst

                        ' If the recordset is not open, or the query returns no rows, nothing is
                        ' inserted. The function then still returns the True set at its start,
                        ' without a COMMIT or a completion message.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            '* Testando se a SQL teve dados.
                            If .RecordCount > 0 Then

                                '* Progressbars - total de registros.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                '* Veridicando se esta no final do arquivo passado.
                                Do While Not .EOF

                                    '* Pegando valores do banco de dados.
                                    xidestrutura = IIf(IsDBNull(.Fields("IDESTRUTURA").Value), "", .Fields("IDESTRUTURA").Value)

                                    ' IIf evaluates both branches and returns Object, so the value
                                    ' is converted to Double on assignment.
                                    xidmaterial = IIf(IsDBNull(.Fields("IDMATERIAL").Value), 0, .Fields("IDMATERIAL").Value)

                                    ' A NULL QTDE is inserted as quantity 0, not as NULL.
                                    xqtde = CDbl(IIf(IsDBNull(.Fields("QTDE").Value), 0, .Fields("QTDE").Value))

                                    ' Structures are matched by their sigla against the legacy
                                    ' IDESTRUTURA text, not by id_antigo. When no row matches, the
                                    ' default 0 is kept and id_pn_estruturas goes in as NULL, like
                                    ' the other ids.
                                    xid_pn_estruturas = CDbl(GetValorCampoTabela("id", Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas, "sigla = '" & Set_String_MySql(xidestrutura, True) & "'", 0, False))
                                    ' Materials are matched by id_antigo, the legacy key kept on
                                    ' the structure-material table. For example, IDMATERIAL 512
                                    ' builds the filter "id_antigo = 512". If nothing matches, the
                                    ' id falls back to 0, and the eight lookups below then run
                                    ' with "id = 0".
                                    xid_pn_estruturas_mat = CDbl(GetValorCampoTabela("id", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id_antigo = " & CStr(xidmaterial), 0, False))

                                    ' Sigla and descricao are read from the structure-material row
                                    ' by its new id, with one query per column, so each source row
                                    ' costs ten lookups in all.
                                    xsg_pn_estruturas_mat = CStr(GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), "", False))
                                    xds_pn_estruturas_mat = CStr(GetValorCampoTabela("descricao", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), "", False))

                                    ' The unit and group id, sigla and descricao are copied from
                                    ' the structure-material row itself rather than from their own
                                    ' tables, so the link row mirrors what that row held at import
                                    ' time.
                                    xid_pn_unidade_material = CDbl(GetValorCampoTabela("id_pn_unidade_material", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), 0, False))
                                    xsg_pn_unidade_material = CStr(GetValorCampoTabela("sg_pn_unidade_material", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), "", False))
                                    xds_pn_unidade_material = CStr(GetValorCampoTabela("ds_pn_unidade_material", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), "", False))

                                    ' Like the unit id, a group id of 0 or less becomes NULL in
                                    ' the INSERT, and its text goes through Set_String_MySql_Id
                                    ' paired with that id.
                                    xid_pn_grupo_material = CDbl(GetValorCampoTabela("id_pn_grupo_material", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), 0, False))
                                    xsg_pn_grupo_material = CStr(GetValorCampoTabela("sg_pn_grupo_material", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), "", False))
                                    xds_pn_grupo_material = CStr(GetValorCampoTabela("ds_pn_grupo_material", Integracao.BD_Falcon & "." & CO_Table_Pn_Estrutura_Material, "id = " & CStr(xid_pn_estruturas_mat), "", False))

                                    '* Montado sql para importação
                                    select_syscad = "INSERT INTO " & _
                                         Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas_Mat & _
                                         "( " & _
                                         "`id_pn_estruturas`, " & _
                                         "`id_pn_estrutura_material`,`sg_pn_estrutura_material`,`ds_pn_estrutura_material`, " & _
                                         "`id_pn_unidade_material`,`sg_pn_unidade_material`,`ds_pn_unidade_material`, " & _
                                         "`id_pn_grupo_material`,`sg_pn_grupo_material`,`ds_pn_grupo_material`, " & _
                                         "`qt_material`, " & _
                                         "`padrao`," & _
                                         "`ativo`," & _
                                         "`dt_cadastro`, " & _
                                         "`id_usuario`, " & _
                                         "`ds_usuario`, " & _
                                         "`data_hora_usuario`) VALUES(" & _
                                         IIf(xid_pn_estruturas > 0, xid_pn_estruturas, "NULL") & ",  " & _
                                         IIf(xid_pn_estruturas_mat > 0, xid_pn_estruturas_mat, "NULL") & ",  " & _
                                         Set_String_MySql_Id(xid_pn_estruturas_mat, xsg_pn_estruturas_mat, False) & ",  " & _
                                         Set_String_MySql_Id(xid_pn_estruturas_mat, xds_pn_estruturas_mat, False) & ",  " & _
                                         IIf(xid_pn_unidade_material > 0, xid_pn_unidade_material, "NULL") & ",  " & _
                                         Set_String_MySql_Id(xid_pn_unidade_material, xsg_pn_unidade_material, False) & ",  " & _
                                         Set_String_MySql_Id(xid_pn_unidade_material, xds_pn_unidade_material, False) & ",  " & _
                                         IIf(xid_pn_grupo_material > 0, xid_pn_grupo_material, "NULL") & ",  " & _
                                         Set_String_MySql_Id(xid_pn_grupo_material, xsg_pn_grupo_material, False) & ",  " & _
                                         Set_String_MySql_Id(xid_pn_grupo_material, xds_pn_grupo_material, False) & ",  " & _
                                         Set_Double_MySql(xqtde) & _
                                         ", 0, 1, CURRENT_TIMESTAMP()"

                                    '* Adicionando dados do usuário na tabela.
                                    select_syscad = select_syscad & Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    '* Inserir dados no banco de dados.
                                    Adodb_Connection.Execute(select_syscad)

                                    '* Movendo para o próximo registro.
                                    .MoveNext()

                                    '* Progressbars - incremento de registros.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                '* Liberando e confirmando os dados na tabela.
                                Adodb_Connection.Execute("COMMIT")

                                '* Mensagem para o usuário.
                                Seta_Avisos(txt_avisos, "[OK] Importação pn_estruturas_mat finalizada.")

                                '* Variavel para controle de erro.
                                Importa_Pn_Estruturas_Mat = True

                            End If

                            ' Close runs only for an open recordset, whether or not it had rows;
                            ' an exception in the loop skips it and leaves the recordset to the
                            ' Finally block.
                            .Close()
                        End If
                    End With

                Else
                    '* Variavel para controle de erro.
                    Importa_Pn_Estruturas_Mat = False

                    '* Mensagem para o usuário.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")

                End If

            Else
                '* Variavel para controle de erro.
                Importa_Pn_Estruturas_Mat = False

                '* Mensagem para o usuário.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")

            End If

        Catch ex As Exception

            '* Mensagem para o usuário.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' Errors(Count - 1) is the last entry of the ADODB error collection. Oracle errors
                ' take priority, then errors of the target connection, then the .NET exception
                ' message. The SQL shown is whatever select_syscad held last: the failing INSERT
                ' if the loop was running, otherwise the SELECT.
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & select_syscad)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                ' Reached when Oracle reported nothing, which is the usual case for a failed
                ' INSERT on the target connection.
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & select_syscad)
            Else
                ' Covers failures outside ADODB, such as a conversion error in CDbl or CStr while
                ' reading a row.
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & select_syscad)
            End If

            '* Desfazendo dados.
            Adodb_Connection.Execute("ROLLBACK")

            '* Variavel para controle de erro.
            Importa_Pn_Estruturas_Mat = False

        Finally

            ' Only the reference is dropped here; Disconnect_Oracle runs next on success, failure
            ' and exception alike.
            _Rst = Nothing

            '* Desconectando com o banco de dados.
            Disconnect_Oracle()

        End Try

    End Function

    '*--------------------------------------------------------------------------------------------------
    Public Function Importa_Ponto_Notavel_Estruturas(ByRef txt_avisos As TextBox, _
                                                     ByRef Barra_Progresso As ToolStripProgressBar, _
                                                     ByRef Percentural As ToolStripStatusLabel, _
                                                     ByRef Informativo As ToolStripStatusLabel) As Boolean


        '* Variavel para controle de erro.
        Importa_Ponto_Notavel_Estruturas = True

        '* Declaração de variaveis para receber valores.
        Dim xidpc As Double = 0.0
        ' IDESTRUTURA is text in the source and is matched against the structure sigla, as in
        ' Importa_Pn_Estruturas_Mat.
        Dim xidest As String = String.Empty
        ' Level copied unchanged into the nivel column; a NULL NIVEL becomes 0.
        Dim xnivel As Integer = 0
        ' Nothing for a Date is its default value, midnight of year 1; that value is what marks a
        ' missing installation date below.
        Dim xdati As Date = Nothing
        ' Resolved point id and its text; an id of 0 or less is written as NULL.
        Dim xid_pn_ponto_notavel As Double = 0.0
        Dim xsg_pn_ponto_notavel As String = String.Empty
        Dim xds_pn_ponto_notavel As String = String.Empty
        ' Resolved structure id and its text, filled the same way from the structure table.
        Dim xid_pn_estruturas As Double = 0.0
        Dim xsg_pn_estruturas As String = String.Empty
        Dim xds_pn_estruturas As String = String.Empty


        '* SQl de importação.
        Dim select_syscad As String = String.Empty

        '* Criando objeto de consulta ao banco de dados.
        Dim _Rst As New ADODB.Recordset

        ' The control flow matches Importa_Pn_Estruturas_Mat: connect, query, insert row by row,
        ' COMMIT after the loop, ROLLBACK in the Catch, and disconnect in Finally.
        Try

            ' Posted before connecting, so a connection failure is reported right after this line
            ' in the log.
            Seta_Avisos(txt_avisos, "Importando ponto_notavel_estruturas")

            '* Montando sql de consulta para catalogos.
            '* Isso deverar ser executado depois da importação dos catalogos.
            select_syscad = "SELECT  " & _
                            "IDESTRUTURAPC, " & _
                            "IDPONTOSC, " & _
                            "IDESTRUTURA, " & _
                            "NIVEL, " & _
                            "TO_CHAR(DATA_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DATA_INSTALACAO " & _
                            "FROM E2.ESTRUTURAS_PC " & _
                            "ORDER BY IDPONTOSC ASC, IDESTRUTURAPC ASC"

            '* Conectando com o banco de dados.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then


                '* Executando SQL.
                If Query_Consult_Oracle(select_syscad, _Rst, False, True) Then

                    With _Rst

                        ' A recordset that is not open, or one with no rows, leaves the function
                        ' returning True with nothing inserted and no COMMIT.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            '* Testando se a SQL teve dados.
                            If .RecordCount > 0 Then

                                '* Progressbars - total de registros.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                '* Veridicando se esta no final do arquivo passado.
                                Do While Not .EOF

                                    '* Pegando valores do banco de dados.
                                    xidpc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    ' A NULL structure code becomes an empty string before the
                                    ' sigla lookup below.
                                    xidest = IIf(IsDBNull(.Fields("IDESTRUTURA").Value), "", .Fields("IDESTRUTURA").Value)
                                    ' NIVEL is assigned to an Integer, so a fractional source
                                    ' value is rounded by the implicit conversion.
                                    xnivel = IIf(IsDBNull(.Fields("NIVEL").Value), 0, .Fields("NIVEL").Value)
                                    ' DATA_INSTALACAO arrives as text in the 'YYYY-MM-DD
                                    ' HH24:MI:SS' form built by TO_CHAR and is converted to Date
                                    ' on assignment; a NULL keeps the Date default.
                                    xdati = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), Nothing, .Fields("DATA_INSTALACAO").Value)


                                    ' Points are matched by id_antigo against IDPONTOSC. For
                                    ' example, IDPONTOSC 37 gives "id_antigo = 37", and an
                                    ' unmatched point falls back to 0, which the INSERT writes as
                                    ' NULL.
                                    xid_pn_ponto_notavel = CDbl(GetValorCampoTabela("id", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "id_antigo = " & CStr(xidpc), 0, False))

                                    ' Sigla and descricao come from the point row found above,
                                    ' with one lookup per column; when the id is 0, the search
                                    ' runs with "id = 0".
                                    xsg_pn_ponto_notavel = CStr(GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "id = " & CStr(xid_pn_ponto_notavel), "", False))
                                    xds_pn_ponto_notavel = CStr(GetValorCampoTabela("descricao", Integracao.BD_Falcon & "." & CO_Table_Ponto_Notavel, "id = " & CStr(xid_pn_ponto_notavel), "", False))


                                    ' Structure lookup uses the same sigla match as
                                    ' Importa_Pn_Estruturas_Mat, and the code is passed through
                                    ' Set_String_MySql before it is placed inside the quotes.
                                    xid_pn_estruturas = CDbl(GetValorCampoTabela("id", Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas, "sigla = '" & Set_String_MySql(xidest, True) & "'", 0, False))

                                    ' Text is read back from the structure row by the id just
                                    ' resolved, so sigla here is the stored value, not the source
                                    ' code.
                                    xsg_pn_estruturas = CStr(GetValorCampoTabela("sigla", Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas, "id = " & CStr(xid_pn_estruturas), "", False))
                                    xds_pn_estruturas = CStr(GetValorCampoTabela("descricao", Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas, "id = " & CStr(xid_pn_estruturas), "", False))

                                    '* Montado sql para importação
                                    select_syscad = "INSERT INTO " & _
                                        Integracao.BD_Falcon & ".`ponto_notavel_estruturas`( " & _
                                        "`id_ponto_notavel`,`sg_ponto_notavel`,`ds_ponto_notavel`, " & _
                                        "`id_pn_estruturas`,`sg_pn_estruturas`,`ds_pn_estruturas`, " & _
                                        "`nivel`,`padrao`,`ativo`,`dt_cadastro`,`dt_instalacao`, " & _
                                        "`id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES(   " & _
                                        IIf(xid_pn_ponto_notavel > 0, xid_pn_ponto_notavel, "NULL") & ",  " & _
                                        Set_String_MySql_Id(xid_pn_ponto_notavel, xsg_pn_ponto_notavel, False) & ",  " & _
                                        Set_String_MySql_Id(xid_pn_ponto_notavel, xds_pn_ponto_notavel, False) & ",  " & _
                                        IIf(xid_pn_estruturas > 0, xid_pn_estruturas, "NULL") & ",  " & _
                                        Set_String_MySql_Id(xid_pn_estruturas, xsg_pn_estruturas, False) & ",  " & _
                                        Set_String_MySql_Id(xid_pn_estruturas, xds_pn_estruturas, False) & ",  " & _
                                        CStr(xnivel) & ", 0, 1, CURRENT_TIMESTAMP(),"

                                    ' dt_instalacao takes the source date when one was read; a
                                    ' date left at the Date default is replaced by the insert
                                    ' time.
                                    If xdati <> Nothing Then
                                        ' Set_Date_MySql formats the value, and the result is
                                        ' wrapped in single quotes to form the literal for
                                        ' dt_instalacao.
                                        select_syscad = select_syscad & "'" & Set_Date_MySql(xdati, True) & "'"
                                    Else
                                        ' With no source date, dt_instalacao gets the same
                                        ' CURRENT_TIMESTAMP() as dt_cadastro.
                                        select_syscad = select_syscad & "CURRENT_TIMESTAMP()"
                                    End If


                                    '* Adicionando dados do usuário na tabela.
                                    select_syscad = select_syscad & Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    '* Inserir dados no banco de dados.
                                    Adodb_Connection.Execute(select_syscad)

                                    '* Movendo para o próximo registro.
                                    .MoveNext()

                                    '* Progressbars - incremento de registros.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                Loop

                                '* Liberando e confirmando os dados na tabela.
                                Adodb_Connection.Execute("COMMIT")

                                '* Mensagem para o usuário.
                                Seta_Avisos(txt_avisos, "[OK] Importação ponto_notavel_estruturas finalizada.")

                                '* Variavel para controle de erro.
                                Importa_Ponto_Notavel_Estruturas = True

                            End If

                            ' Reached only for an open recordset; if the loop throws, Close is
                            ' skipped and the reference is dropped in Finally.
                            .Close()
                        End If
                    End With

                Else
                    '* Variavel para controle de erro.
                    Importa_Ponto_Notavel_Estruturas = False

                    '* Mensagem para o usuário.
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")

                End If

            Else
                '* Variavel para controle de erro.
                Importa_Ponto_Notavel_Estruturas = False

                '* Mensagem para o usuário.
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")

            End If

        Catch ex As Exception

            '* Mensagem para o usuário.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                ' Same reporting order as the first import: the last Oracle error, then the last
                ' target error, then the exception message, each followed by the SQL held in
                ' select_syscad.
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & select_syscad)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                ' Usually the INSERT that failed, since the target connection runs every insert in
                ' the loop.
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & select_syscad)
            Else
                ' Covers failures outside ADODB, such as converting DATA_INSTALACAO text to a
                ' Date.
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & select_syscad)
            End If

            '* Desfazendo dados.
            Adodb_Connection.Execute("ROLLBACK")

            '* Variavel para controle de erro.
            Importa_Ponto_Notavel_Estruturas = False

        Finally

            ' Dropping the reference does not close the recordset; Disconnect_Oracle then closes
            ' the Oracle side on every path.
            _Rst = Nothing

            '* Desconectando com o banco de dados.
            Disconnect_Oracle()

        End Try

    End Function

End Module
