' Copies street rows and manufacturer rows from the Oracle schema E2 into target tables, reached
' through Adodb_Connection with MySQL-style SQL, and reports progress to a text box and tool-strip
' controls. Both imports follow the same path: open the Oracle link, read one query into a
' Recordset, and walk it row by row inside a single transaction on the target connection. They
' COMMIT after the last row, issue ROLLBACK from the catch block, and disconnect Oracle in the
' finally block. The street import clears id_antigo on every logradouro row first, then either
' updates a matched row or inserts a new one. Atualiza_Logradouro runs a fixed series of thirteen
' follow-up steps on the target tables.
Imports ADODB
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Funcoes_Bases
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle

Partial Public Module ModImportacao

#Region "Importações - Cep"

#Region "Logradouro - Ruas"
    ''' <summary>
    ''' Returns True when the Oracle connection and query succeed, including when the result is
    ''' empty or the recordset is not open. Returns False only when the connection or query fails,
    ''' or when an exception is caught. The ByRef controls are used only for messages and progress.
    ''' Rows are matched to existing logradouro records through Get_Logradouro_Id_Possivel, so
    ''' running the import again updates rows instead of inserting them a second time.
    ''' </summary>
    Public Function Importa_Logradouro_Rua(ByRef txt_avisos As TextBox,
                                           ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
                                           ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
                                           ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean


        ' Starts True, so only the connect and query failure branches and the catch block make the
        ' function return False.
        Dim lb_retorno As Boolean = True
        ' Receives the source IDRUA, which ends up in id_antigo on the updated or inserted row.
        Dim ldb_id_logradouro_antigo As Double = 0
        Dim ldb_id_regiao As Double = 0
        Dim ldb_id_bairro As Double = 0
        Dim lstr_descricao As String = ""
        Dim lstr_tplogra As String = ""
        Dim lstr_cep As String = ""
        Dim lstr_uf_tmp As String = ""
        Dim ldb_id_uf As Double = 0
        Dim lstr_uf As String = ""
        Dim ldb_id_cidade As Double = 0
        Dim ldb_id_distrito As Double = 0
        Dim ldb_id_bairro_novo As Double = 0
        Dim ldb_id_logradouro As Double = 0
        Dim ldb_id_tplogra As Double = 0
        ' Placed verbatim inside NOT IN(...), so it must already be valid SQL list text. A blank
        ' or whitespace-only value adds no exclusion at all.
        Dim lstr_regiao As String = Nao_Importar_IDREGIAO()
        Dim lstr_sql As String = ""

        '// ****************************************************************** //'
        Dim lRst As Recordset = New Recordset
        '// ****************************************************************** //'

        Try
            '// ****************************************************************** //'

            Seta_Avisos(txt_avisos, "Inicializado dos logradouros.")

            '// ****************************************************************** //'
            lstr_sql = "UPDATE " &
                        Integracao.BD_Cep_Nss & ".`logradouro` " &
                        "SET " &
                        "`id_antigo` = NULL"

            ' Runs before the Oracle connection is opened and before START TRANSACTION. The reset
            ' therefore happens even when the connection or query later fails, and the ROLLBACK in
            ' the catch block does not cover it.
            Adodb_Connection.Execute(lstr_sql)

            '// ****************************************************************** //'
            lstr_sql = "SELECT DISTINCT"
            ' DISTINCT over these seven columns removes only rows that are identical in all of
            ' them. The same IDRUA can still appear twice if, for example, it has two different
            ' CEP values.
            lstr_sql &= "  L.IDRUA"
            lstr_sql &= ", L.IDREGIAO"
            lstr_sql &= ", L.IDBAIRRO"
            lstr_sql &= ", L.NOME"
            lstr_sql &= ", R.UF"
            lstr_sql &= ", L.TIPO"
            lstr_sql &= ", L.CEP "
            ' Inner joins drop any street whose region and bairro pair has no row in BAIRROS, and
            ' any street whose region has no row in REGIAO.
            lstr_sql &= " FROM E2.RUAS L,"
            lstr_sql &= "      E2.BAIRROS B,"
            lstr_sql &= "      E2.REGIAO R"
            lstr_sql &= " WHERE L.IDREGIAO = B.IDREGIAO"
            lstr_sql &= "   AND L.IDBAIRRO = B.IDBAIRRO"
            lstr_sql &= "   AND B.IDREGIAO = R.IDREGIAO"
            lstr_sql &= "   AND L.IDREGIAO = R.IDREGIAO"
            ' Rows with region id 0 or negative are never imported.
            lstr_sql &= "   AND L.IDREGIAO > 0"

            ' Trim is applied only for this test; the untrimmed list text is what goes into the
            ' SQL.
            If (lstr_regiao.Trim <> "") Then
                lstr_sql &= " AND L.IDREGIAO NOT IN(" & lstr_regiao & ") "
            End If

            ' Ordering by region, bairro and street id gives a fixed processing order, so two runs
            ' over the same source touch rows in the same sequence.
            lstr_sql &= " ORDER BY L.IDREGIAO ASC, L.IDBAIRRO ASC, L.IDRUA ASC"

            ' The Oracle connection uses module-level driver, TNS and credential values. When it
            ' returns False, nothing is read and the function returns False.
            If (Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True) Then
                ' lRst is filled by reference. When this returns False, the message below is shown
                ' and the function returns False without touching the target tables again.
                If (Query_Consult_Oracle(lstr_sql, lRst, False, True) = True) Then
                    With lRst
                        '// ****************************************************************** //'
                        '// Verifica o Status
                        '// ****************************************************************** //'

                        If (.State = ObjectStateEnum.adStateOpen) Then
                            '// ****************************************************************** //'
                            '// Tem Itens?
                            '// ****************************************************************** //'
                            If (.RecordCount > 0) Then
                                '// ****************************************************************** //'
                                '// Inicializar Barra
                                '// ****************************************************************** //'
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                '// ****************************************************************** //'
                                '// Inicializar Transação
                                '// ****************************************************************** //'
                                Adodb_Connection.Execute("START TRANSACTION")

                                '// ****************************************************************** //'
                                '// ****************************************************************** //'
                                Do While Not (.EOF)
                                    '// ****************************************************************** //'
                                    '// Carrega as varíaveis
                                    '// ****************************************************************** //'
                                    ldb_id_logradouro_antigo = IIf(IsDBNull(.Fields("IDRUA").Value), 0, .Fields("IDRUA").Value)
                                    ' Null ids become 0. The values are then passed to the lookup
                                    ' helpers unchanged.
                                    ldb_id_regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    ldb_id_bairro = IIf(IsDBNull(.Fields("IDBAIRRO").Value), 0, .Fields("IDBAIRRO").Value)
                                    ' A null NOME becomes an empty description, which is still
                                    ' used for matching and for inserting.
                                    lstr_descricao = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)
                                    ' The type text is trimmed and upper-cased before conversion,
                                    ' so " rua " and "RUA" are passed to Get_Conversao_TpLogra as
                                    ' the same value.
                                    lstr_tplogra = IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value).ToString.Trim.ToUpper
                                    ' Dots and dashes are stripped from the CEP, so "12.345-678"
                                    ' is stored as "12345678". Spaces inside the value are kept.
                                    lstr_cep = IIf(IsDBNull(.Fields("CEP").Value), "", .Fields("CEP").Value).ToString.Trim.Replace(".", "").Replace("-", "")
                                    ' The UF comes from REGIAO through the join, not from RUAS.
                                    lstr_uf_tmp = IIf(IsDBNull(.Fields("UF").Value), "", .Fields("UF").Value)
                                    lstr_uf = lstr_uf_tmp

                                    ' A blank source UF falls back to istr_UF, so every row is
                                    ' looked up under some state sigla.
                                    If (lstr_uf.Trim = "") Then
                                        lstr_uf = istr_UF
                                    End If

                                    '// ****************************************************************** //'
                                    '// Buscar valores das tabelas de auxiliaires
                                    '// ****************************************************************** //'
                                    ldb_id_uf = Get_Uf_Sigla(lstr_uf)
                                    ' The city and district lookups are both keyed by the source
                                    ' region id and the resolved UF id, with 0 as the last
                                    ' argument.
                                    ldb_id_cidade = Get_Cidade(ldb_id_regiao, ldb_id_uf, 0)
                                    ldb_id_distrito = Get_Distrito(ldb_id_regiao, ldb_id_uf, 0)
                                    ' The source region id is passed twice, together with the
                                    ' source bairro id, to resolve the target bairro id.
                                    ldb_id_bairro_novo = Get_Bairro(ldb_id_bairro, ldb_id_regiao, ldb_id_regiao, ldb_id_uf, 0)
                                    ldb_id_tplogra = Get_Conversao_TpLogra(lstr_tplogra)
                                    ' A result greater than zero means an existing logradouro was
                                    ' found for this combination of UF, description, old id, city,
                                    ' district, bairro and type. Zero or less leads to an insert.
                                    ldb_id_logradouro = Get_Logradouro_Id_Possivel(ldb_id_uf, lstr_descricao, ldb_id_logradouro_antigo, ldb_id_cidade, ldb_id_distrito, ldb_id_bairro_novo, ldb_id_tplogra)

                                    ' Cleared for each row, so the catch block reports the
                                    ' statement for the current row, not one left over from the
                                    ' previous row.
                                    lstr_sql = ""

                                    ' The update changes only id_antigo and keeps every other
                                    ' column as it is. The WHERE clause repeats the resolved UF,
                                    ' city, district and bairro together with the id, so a row
                                    ' whose location columns differ is not touched.
                                    If (ldb_id_logradouro > 0) Then
                                        '// ****************************************************************** //'
                                        '// Montando a SQL - UPDATE
                                        '// ****************************************************************** //'
                                        lstr_sql = "UPDATE " &
                                                    Integracao.BD_Cep_Nss & ".`logradouro` " &
                                                    "SET " &
                                                    "`id_antigo` = " & ldb_id_logradouro_antigo &
                                                    " WHERE `id_uf` = " & ldb_id_uf &
                                                    "   AND `id_cidade` = " & ldb_id_cidade &
                                                    "   AND `id_distrito` = " & ldb_id_distrito &
                                                    "   AND `id_bairro` = " & ldb_id_bairro_novo &
                                                    "   AND `id` = " & ldb_id_logradouro
                                    Else
                                        '// ****************************************************************** //'
                                        '// Montando a SQL - Insert
                                        '// ****************************************************************** //'
                                        lstr_sql = "INSERT INTO " &
                                                    Integracao.BD_Cep_Nss &
                                                    ".`logradouro`(`descricao`, `id_uf`, `id_cidade`, `id_distrito`, `id_bairro`, `id_tplogra`, `cep`, `padrao`, `ativo`, `id_antigo`) VALUES "

                                        ' Text values go through Set_String_MySql and are quoted.
                                        ' Numeric ids are concatenated directly. New rows get
                                        ' padrao 0 and ativo 1 and keep the source IDRUA in
                                        ' id_antigo.
                                        lstr_sql &= "('" &
                                            Set_String_MySql(lstr_descricao) & "'," &
                                            ldb_id_uf & "," &
                                            ldb_id_cidade & "," &
                                            ldb_id_distrito & "," &
                                            ldb_id_bairro_novo & "," &
                                            ldb_id_tplogra & ",'" &
                                            Set_String_MySql(lstr_cep) & "'," &
                                            " 0," &
                                            " 1," &
                                            ldb_id_logradouro_antigo & ");"
                                    End If

                                    ' Both branches above always build a statement, so this test
                                    ' only guards against executing an empty string.
                                    If (lstr_sql.Trim <> "") Then
                                        ' Each row's statement runs inside the open transaction.
                                        ' Any failure jumps to the catch block, which issues
                                        ' ROLLBACK for all rows already written in this run.
                                        Adodb_Connection.Execute(lstr_sql)
                                    End If

                                    '// ****************************************************************** //'
                                    '// Próximo
                                    '// ****************************************************************** //'
                                    .MoveNext()

                                    '// ****************************************************************** //'
                                    '// Atualiza a Barra de Progresso
                                    '// ****************************************************************** //'
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
                                Loop

                                '// ****************************************************************** //'
                                '// Finalizar Transação
                                '// ****************************************************************** //'
                                Adodb_Connection.Execute("COMMIT")

                                ' Shown only after COMMIT has returned, so the message means every
                                ' row was written.
                                Call Seta_Avisos(txt_avisos, "[OK] Importação dos logradouros finaliza.")
                            Else
                                ' The empty case starts no transaction and still leaves the return
                                ' value True.
                                Call Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhuma logradouro.")
                            End If

                            ' Closed only when it was open. The Recordset reference is released in
                            ' the finally block in every case.
                            .Close()
                        End If
                    End With
                Else
                    ' Query failure happens after the id_antigo reset has already run.
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    lb_retorno = False
                End If
            Else
                ' On a failed Oracle connection the id_antigo reset has still been executed.
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                lb_retorno = False
            End If
            '// ****************************************************************** //'

            '// ****************************************************************** //'
            '// Retorno
            '// ****************************************************************** //'
            Importa_Logradouro_Rua = lb_retorno
            '// ****************************************************************** //'
        Catch ex As Exception
            '// ****************************************************************** //'
            '// Erro
            '// ****************************************************************** //'
            If (Adodb_Connection_Oracle.Errors.Count > 0) Then
                ' Oracle errors are checked first, then target connection errors, then the .NET
                ' exception. Only the last entry in each Errors collection is shown, together with
                ' whatever SQL text lstr_sql held at the moment of failure.
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & lstr_sql)
            ElseIf (Adodb_Connection.Errors.Count > 0) Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & lstr_sql)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & lstr_sql)
            End If

            '// ****************************************************************** //'
            '// Retorno Falso
            '// ****************************************************************** //'
            Adodb_Connection.Execute("ROLLBACK")

            ' The ROLLBACK is not inside its own Try, so an exception it raises leaves the
            ' function after the finally block runs.
            Importa_Logradouro_Rua = False
            '// ****************************************************************** //'
        Finally
            '// ****************************************************************** //'
            '// Desalocar
            '// ****************************************************************** //'
            lRst = Nothing

            '// ****************************************************************** //'
            '// Desconect do Oracle
            '// ****************************************************************** //'
            Disconnect_Oracle()
            '// ****************************************************************** //'
        End Try
    End Function

    ''' <summary>
    ''' Sets the progress maximum to 13, which matches the thirteen single-step advances below, so
    ''' the bar reaches full when the last call returns. Nothing is returned, and the results of the
    ''' helper calls are not checked here.
    ''' </summary>
    Public Sub Atualiza_Logradouro(ByRef txt_avisos As TextBox,
                                   ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
                                   ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
                                   ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel)
        '// ****************************************************************** //'
        '// Iniciar Barra
        '// ****************************************************************** //'
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, 13)

        '// ****************************************************************** //'
        '// Dados
        '// ****************************************************************** //'
        Call Atualiza_Sub_Tabela_Cep_Uf(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Cidade)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        ' The district table goes through the Uf helper and then the Cidade helper before any
        ' bairro or logradouro step runs.
        Call Atualiza_Sub_Tabela_Cep_Uf(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Distrito)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        Call Atualiza_Sub_Tabela_Cep_Cidade(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Distrito)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' The bairro table is passed to the Uf, Cidade and Distrito helpers in that order, after
        ' the city and district tables have been handled.
        Call Atualiza_Sub_Tabela_Cep_Uf(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Bairro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call Atualiza_Sub_Tabela_Cep_Cidade(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Bairro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call Atualiza_Sub_Tabela_Cep_Distrito(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Bairro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        ' The logradouro table is handled last, by the Uf, Cidade, Distrito, Bairro and TpLogra
        ' helpers in that order, so its steps run after all the tables those calls name.
        Call Atualiza_Sub_Tabela_Cep_Uf(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Logradouro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call Atualiza_Sub_Tabela_Cep_Cidade(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Logradouro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call Atualiza_Sub_Tabela_Cep_Distrito(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Logradouro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call Atualiza_Sub_Tabela_Cep_Bairro(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Logradouro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
        Call Atualiza_Sub_Tabela_Cep_TpLogra(txt_avisos, Integracao.BD_Cep_Nss, CO_Table_Cep_Logradouro)
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '// ****************************************************************** //'
        '// Cidade Zona
        '// ****************************************************************** //'
        Call Atualiza_Cep_Cidade_Zona(txt_avisos)
        ' Runs after all thirteen sub-table calls have been started and is the twelfth progress
        ' step.
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)

        '// ****************************************************************** //'
        '// Bairro Livro
        '// ****************************************************************** //'
        Call Atualiza_Cep_Bairro_Livro(txt_avisos)
        ' Thirteenth and final advance, which brings the bar to the maximum of 13 set at the
        ' start.
        Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
    End Sub
#End Region

#Region "Fabricante"
    ''' <summary>
    ''' Every source row produces one INSERT, with no lookup of existing rows, so the result of a
    ''' second run depends on the target table's own constraints. Returns True when the query
    ''' succeeds, even with no rows, and False on a connect or query failure or a caught exception.
    ''' </summary>
    Public Function Importa_Fabricante(ByRef txt_avisos As TextBox,
                                       ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar,
                                       ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel,
                                       ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean

        ' Starts True and is set to False only in the connect and query failure branches.
        Dim lb_retorno As Boolean = True
        ' Receives the source IDFABRICANTE value, which is stored in the sigla column.
        Dim lstr_sigla As String = ""
        Dim lstr_descricao As String = ""
        Dim lstr_sql As String = ""

        '// ****************************************************************** //'
        Dim lRst As Recordset = New Recordset
        '// ****************************************************************** //'

        Try
            '// ****************************************************************** //'

            Seta_Avisos(txt_avisos, "Importando Fabricante")

            '// ****************************************************************** //'
            lstr_sql = "SELECT DISTINCT"
            ' Only the id and name are read. DISTINCT removes rows where both columns are equal.
            lstr_sql &= "  IDFABRICANTE"
            lstr_sql &= ", NOME"
            lstr_sql &= " FROM E2.FABRICANTES"
            ' Inserts follow ascending source id order.
            lstr_sql &= " ORDER BY IDFABRICANTE ASC"

            ' The same module-level Oracle credentials are used as in the street import.
            If (Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) = True) Then
                If (Query_Consult_Oracle(lstr_sql, lRst, False, True) = True) Then
                    With lRst
                        '// ****************************************************************** //'
                        '// Verifica o Status
                        '// ****************************************************************** //'

                        If (.State = ObjectStateEnum.adStateOpen) Then
                            '// ****************************************************************** //'
                            '// Tem Itens?
                            '// ****************************************************************** //'
                            If (.RecordCount > 0) Then
                                '// ****************************************************************** //'
                                '// Inicializar Barra
                                '// ****************************************************************** //'
                                Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                '// ****************************************************************** //'
                                '// Inicializar Transação
                                '// ****************************************************************** //'
                                Adodb_Connection.Execute("START TRANSACTION")

                                '// ****************************************************************** //'
                                '// ****************************************************************** //'
                                Do While Not (.EOF)
                                    '// ****************************************************************** //'
                                    '// Carrega as varíaveis
                                    '// ****************************************************************** //'
                                    lstr_sigla = IIf(IsDBNull(.Fields("IDFABRICANTE").Value), "", .Fields("IDFABRICANTE").Value)
                                    ' A null name is inserted as an empty string.
                                    lstr_descricao = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)

                                    '// ****************************************************************** //'
                                    '// Montando a SQL
                                    '// ****************************************************************** //'
                                    lstr_sql = "INSERT INTO " &
                                        Integracao.BD_Falcon & "." &
                                        CO_Table_Fabricante &
                                        "(`sigla`, `descricao`, `id_tipo_pessoa`, `sg_tipo_pessoa`, `ds_tipo_pessoa`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) " &
                                        "VALUES (" &
                                        "'" & Set_String_MySql(lstr_sigla) & "'," &
                                        "'" & Set_String_MySql(lstr_descricao) & "'," &
                                        "2," &
                                        "'J'," &
                                        "'Jurídica'," &
                                        "CURRENT_TIMESTAMP()"

                                    ' The column list names nine columns, but only six values come
                                    ' before this point: sigla, descricao, the three fixed
                                    ' person-type values and CURRENT_TIMESTAMP(). The text
                                    ' returned by Set_User_Table_Name must therefore start with a
                                    ' comma and supply id_usuario, ds_usuario and
                                    ' data_hora_usuario before ");" closes the statement.
                                    lstr_sql &= Set_User_Table_Name(User_Table_Insert) & ");"

                                    ' Executed inside the transaction. Any failure jumps to the
                                    ' catch block, which issues ROLLBACK for all manufacturers
                                    ' inserted in this run.
                                    Adodb_Connection.Execute(lstr_sql)

                                    '// ****************************************************************** //'
                                    '// Próximo
                                    '// ****************************************************************** //'
                                    .MoveNext()

                                    '// ****************************************************************** //'
                                    '// Atualiza a Barra de Progresso
                                    '// ****************************************************************** //'
                                    Call Progress_Bars(Barra_Progresso, Percentural, Informativo, 1)
                                Loop

                                '// ****************************************************************** //'
                                '// Finalizar Transação
                                '// ****************************************************************** //'
                                Adodb_Connection.Execute("COMMIT")

                                ' There is no else branch here, so an empty result produces no
                                ' message and still returns True.
                                Call Seta_Avisos(txt_avisos, "[OK] Importação de fabricantes finaliza.")
                            End If

                            ' Reached whether or not there were rows, as long as the recordset was
                            ' open.
                            .Close()

                            ' Set whenever the recordset was open, whether or not it had rows.
                            lb_retorno = True
                        End If
                    End With
                Else
                    ' Query failure leaves the target tables untouched, because no statement has
                    ' been sent to Adodb_Connection yet.
                    Call Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    lb_retorno = False
                End If
            Else
                ' Connection failure happens before any SQL runs on either connection.
                Call Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                lb_retorno = False
            End If
            '// ****************************************************************** //'

            '// ****************************************************************** //'
            '// Retorno
            '// ****************************************************************** //'
            Importa_Fabricante = lb_retorno
            '// ****************************************************************** //'
        Catch ex As Exception
            '// ****************************************************************** //'
            '// Erro
            '// ****************************************************************** //'
            If (Adodb_Connection_Oracle.Errors.Count > 0) Then
                ' The same error order as the street import: Oracle error, then target error, then
                ' exception message, each followed by the SQL text held at the time.
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & lstr_sql)
            ElseIf (Adodb_Connection.Errors.Count > 0) Then
                Call Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & lstr_sql)
            Else
                Call Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & lstr_sql)
            End If

            '// ****************************************************************** //'
            '// Retorno Falso
            '// ****************************************************************** //'
            Adodb_Connection.Execute("ROLLBACK")
            ' As in the street import, an exception raised by ROLLBACK leaves the function after
            ' the finally block has disconnected Oracle.
            Importa_Fabricante = False
            '// ****************************************************************** //'
        Finally
            '// ****************************************************************** //'
            '// Desalocar
            '// ****************************************************************** //'
            lRst = Nothing

            '// ****************************************************************** //'
            '// Desconect do Oracle
            '// ****************************************************************** //'
            Disconnect_Oracle()
            '// ****************************************************************** //'
        End Try
    End Function

#End Region

#End Region

End Module
