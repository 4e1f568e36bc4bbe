' Copies every row of the Oracle CONSUMIDOR_LT table that has a FASES_RS value into the MySQL
' `ramal_ligacao` table, replacing what was there before. The query sorts the source rows so that
' identical ones sit next to each other. Each run of identical rows then becomes one inserted row,
' and every source row still gets its own mapping row in `ramal_ligacao_antigo`. After the loop,
' six joined updates copy sigla and descricao values from the lookup tables into the new rows. The
' deletes, inserts and updates all run on the shared Clas_MySQL.Adodb_Connection inside one
' transaction, while Escapar_Sql_Ramal_Ligacao escapes every text value placed inside a quoted
' literal.
Imports ADODB
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "Relação Tabelas"


    'Ramal Ligação
#Region "Ramal Ligação"

    ''' <summary>
    ''' Makes a value safe to place between single quotes in a MySQL statement. Backslashes are
    ''' doubled because MySQL treats a backslash as an escape character in string literals by
    ''' default, and single quotes are doubled. For example, a'b\c becomes a''b\\c. A Nothing input
    ''' returns an empty string, so the literal is written as ''.
    ''' </summary>
    Private Shared Function Escapar_Sql_Ramal_Ligacao(ByVal valor As String) As String
        If valor Is Nothing Then
            Return ""
        End If
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Needs Clas_MySQL.Adodb_Connection to be open already. The Oracle connection is opened here
    ''' and is closed in Finally on every path. When the Oracle query returns no rows, the MySQL
    ''' tables are left untouched.
    ''' </summary>
    Private Sub Importar_Ramal_Ligacao()

        ' Set again for each source row: True when the row starts a new group of identical rows
        ' and needs its own insert, False when it repeats the previous group.
        Dim executar As Boolean = False

        Dim strSQL As String = ""
        Dim rs As New ADODB.Recordset

        ' Holds the `ramal_ligacao` id of the current group. Rows that repeat the group reuse it,
        ' so their mapping rows point to the row inserted for the first member.
        Dim id As Double = 0

        Dim sigla As String = ""
        Dim descricao As String = ""
        ' The distribuidora, conjunto eletrico and subestacao ids are the same for every inserted
        ' row. Their sigla and descricao are read once here, before the loop, and copied into each
        ' insert.
        Dim id_distribuidora As Double = 44
        Dim sg_distribuidora As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`distribuidora`", "id = " & id_distribuidora, "", True)
        Dim ds_distribuidora As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`distribuidora`", "id = " & id_distribuidora, "", True)
        Dim id_conjunto_eletrico As Double = 1
        Dim sg_conjunto_eletrico As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & id_conjunto_eletrico, "", True)
        Dim ds_conjunto_eletrico As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & id_conjunto_eletrico, "", True)
        Dim id_subestacao As Double = 1
        Dim sg_subestacao As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`subestacao`", "id = " & id_subestacao, "", True)
        Dim ds_subestacao As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`subestacao`", "id = " & id_subestacao, "", True)
        Dim id_alimentador As Double = 0
        Dim id_proprietario As Double = 0
        Dim id_regiao As Double = 0
        Dim id_un_transformador As Double = 0
        Dim id_segmento As Double = 0
        Dim id_tipo_fase_conexao As Double = 0
        Dim qt_fios As Integer = 0
        Dim qt_fases As Integer = 0
        Dim vl_comprimento As Double = 0
        Dim s_nox As Double = 0
        Dim s_noy As Double = 0
        Dim f_nox As Double = 0
        Dim f_noy As Double = 0
        Dim id_antigo As Double = 0

        ' The _antigo variables hold the fields of the source row being read. The _anterior
        ' variables hold the fields of the row that started the current group. Because FASES_RS is
        ' never null in the result, and Oracle stores no empty strings, the first row always
        ' differs from the initial empty fases_anterior and always starts a group.
        Dim instalacao_antigo As String = ""
        Dim f_nox_antigo As Double = 0
        Dim f_noy_antigo As Double = 0
        Dim s_nox_antigo As Double = 0
        Dim s_noy_antigo As Double = 0
        Dim estrutura_antigo As String = ""
        Dim formacao_antigo As String = ""
        Dim bitola_antigo As String = ""
        Dim material_antigo As String = ""
        Dim isolacao_antigo As String = ""
        Dim comprimento_antigo As Double = 0
        Dim posse_antigo As String = ""
        Dim fases_antigo As String = ""

        Dim instalacao_anterior As String = ""
        Dim f_nox_anterior As Double = 0
        Dim f_noy_anterior As Double = 0
        Dim s_nox_anterior As Double = 0
        Dim s_noy_anterior As Double = 0
        Dim estrutura_anterior As String = ""
        Dim formacao_anterior As String = ""
        Dim bitola_anterior As String = ""
        Dim material_anterior As String = ""
        Dim isolacao_anterior As String = ""
        Dim comprimento_anterior As Double = 0
        Dim posse_anterior As String = ""
        Dim fases_anterior As String = ""

        Dim numid_antigo As String = ""

        ' Conductor attributes passed to Get_Id_Segmento as the second set. They copy the row's
        ' own bitola, material and isolacao only when the phase code contains an N, and are empty
        ' otherwise.
        Dim bit_segmento As String = ""
        Dim mat_segmento As String = ""
        Dim iso_segmento As String = ""


        Try


            ' The ORDER BY covers the same thirteen columns that the loop compares, so identical
            ' rows are adjacent. The loop compares each row only with the one before it, so
            ' without this order, identical rows would be inserted more than once. NUMID is
            ' neither sorted nor compared, so rows that differ only in NUMID form one group.
            strSQL = "SELECT " & _
                "INSTALACAO, " & _
                "NOX, " & _
                "NOY, " & _
                "NOXPE, " & _
                "NOYPE, " & _
                "ESTRUTURA_RS, " & _
                "FORMACAO_RS, " & _
                "BITOLA_RS, " & _
                "MATERIAL_RS, " & _
                "ISOLACAO_RS, " & _
                "COMPRIMENTO_RS, " & _
                "POSSE, " & _
                "FASES_RS, " & _
                "NUMID " & _
                "FROM " & Clas_Oracle.Oracle_User_Name.ToUpper & ".CONSUMIDOR_LT " & _
                " WHERE FASES_RS IS NOT NULL " & _
                "ORDER BY " & _
                    "NOX ASC, " & _
                    "NOY ASC, " & _
                    "NOXPE ASC, " & _
                    "NOYPE ASC, " & _
                    "INSTALACAO ASC, " & _
                     " ESTRUTURA_RS ASC, " & _
                    "FORMACAO_RS ASC, " & _
                    "BITOLA_RS ASC, " & _
                    "MATERIAL_RS ASC, " & _
                    "ISOLACAO_RS ASC, " & _
                    "COMPRIMENTO_RS ASC, " & _
                    "POSSE ASC, " & _
                    "FASES_RS ASC"


            ' If the connection or the query fails, nothing in MySQL is changed and no message is
            ' shown here.
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then
                If Clas_Oracle.Query_Consult_Oracle(strSQL, rs, False, True) Then
                    With rs
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' Every MySQL change happens inside this block. An empty result
                            ' therefore keeps the existing rows and counters.
                            If .RecordCount > 0 Then

                                ' The auto-increment counters are reset before START
                                ' TRANSACTION, because ALTER TABLE commits implicitly. The
                                ' tables still hold their rows here, so a counter goes back to 1
                                ' only when its table is already empty.
                                strSQL = "ALTER TABLE " & Integracao.BD_Falcon & ".`ramal_ligacao` AUTO_INCREMENT = 1"
                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                strSQL = "ALTER TABLE " & Integracao.BD_Falcon & ".`ramal_ligacao_antigo` AUTO_INCREMENT = 1"
                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                ' Runs before START TRANSACTION, so whatever it writes is not
                                ' undone by the ROLLBACK in the Catch block.
                                Backup_Restaure_Segmento_Condutor()

                                ' The main progress bar's maximum is set to the row count, and it
                                ' moves forward by one for each source row at the end of the loop.
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                                ' The deletes, the inserts and the six descriptive updates are
                                ' committed together. An exception anywhere after this point rolls
                                ' them back in the Catch block.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                ' The old rows are removed inside the transaction, so a failure
                                ' during the import puts them back when it rolls back.
                                strSQL = "DELETE FROM " & Integracao.BD_Falcon & ".`ramal_ligacao`"
                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                strSQL = "DELETE FROM " & Integracao.BD_Falcon & ".`ramal_ligacao_antigo`"
                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                While Not .EOF

                                    ' Null fields get defaults. INSTALACAO becomes "0000",
                                    ' coordinates and length become "0" (converted to Double on
                                    ' assignment), POSSE becomes "D", and the other text fields
                                    ' become empty strings.
                                    instalacao_antigo = IIf(IsDBNull(.Fields("INSTALACAO").Value), "0000", .Fields("INSTALACAO").Value)
                                    f_nox_antigo = IIf(IsDBNull(.Fields("NOX").Value), "0", .Fields("NOX").Value)
                                    f_noy_antigo = IIf(IsDBNull(.Fields("NOY").Value), "0", .Fields("NOY").Value)
                                    s_nox_antigo = IIf(IsDBNull(.Fields("NOXPE").Value), "0", .Fields("NOXPE").Value)
                                    s_noy_antigo = IIf(IsDBNull(.Fields("NOYPE").Value), "0", .Fields("NOYPE").Value)

                                    estrutura_antigo = IIf(IsDBNull(.Fields("ESTRUTURA_RS").Value), "", .Fields("ESTRUTURA_RS").Value)
                                    formacao_antigo = IIf(IsDBNull(.Fields("FORMACAO_RS").Value), "", .Fields("FORMACAO_RS").Value)
                                    bitola_antigo = IIf(IsDBNull(.Fields("BITOLA_RS").Value), "", .Fields("BITOLA_RS").Value)
                                    material_antigo = IIf(IsDBNull(.Fields("MATERIAL_RS").Value), "", .Fields("MATERIAL_RS").Value)
                                    isolacao_antigo = IIf(IsDBNull(.Fields("ISOLACAO_RS").Value), "", .Fields("ISOLACAO_RS").Value)
                                    comprimento_antigo = IIf(IsDBNull(.Fields("COMPRIMENTO_RS").Value), "0", .Fields("COMPRIMENTO_RS").Value)

                                    ' A null POSSE is treated as "D", which later maps to
                                    ' proprietario 1.
                                    posse_antigo = IIf(IsDBNull(.Fields("POSSE").Value), "D", .Fields("POSSE").Value)
                                    fases_antigo = IIf(IsDBNull(.Fields("FASES_RS").Value), "", .Fields("FASES_RS").Value)

                                    numid_antigo = IIf(IsDBNull(.Fields("NUMID").Value), "", .Fields("NUMID").Value)

                                    ' The check is case-sensitive: only an uppercase N in the
                                    ' phase code copies the conductor attributes into the second
                                    ' set.
                                    If fases_antigo.Contains("N") Then
                                        bit_segmento = bitola_antigo
                                        mat_segmento = material_antigo
                                        iso_segmento = isolacao_antigo
                                    Else
                                        bit_segmento = ""
                                        mat_segmento = ""
                                        iso_segmento = ""
                                    End If

                                    ' A NUMID that is not numeric, or is empty, is stored as
                                    ' id_antigo 0. For example, "123" gives 123 and "A1" gives 0.
                                    id_antigo = IIf(IsNumeric(numid_antigo), numid_antigo, 0)

                                    ' A difference in any one of the thirteen fields starts a new
                                    ' group. Numbers are compared as exact Double values, so
                                    ' coordinates that differ only in a small fraction still count
                                    ' as different.
                                    If instalacao_antigo <> instalacao_anterior Or _
                                        f_nox_antigo <> f_nox_anterior Or _
                                        f_noy_antigo <> f_noy_anterior Or _
                                        s_nox_antigo <> s_nox_anterior Or _
                                        s_noy_antigo <> s_noy_anterior Or _
                                        estrutura_antigo <> estrutura_anterior Or _
                                        formacao_antigo <> formacao_anterior Or _
                                        bitola_antigo <> bitola_anterior Or _
                                        material_antigo <> material_anterior Or _
                                        isolacao_antigo <> isolacao_anterior Or _
                                        comprimento_antigo <> comprimento_anterior Or _
                                        posse_antigo <> posse_anterior Or _
                                        fases_antigo <> fases_anterior Then

                                        ' The new row becomes the reference that the following
                                        ' rows are compared against.
                                        instalacao_anterior = instalacao_antigo
                                        f_nox_anterior = f_nox_antigo
                                        f_noy_anterior = f_noy_antigo
                                        s_nox_anterior = s_nox_antigo
                                        s_noy_anterior = s_noy_antigo
                                        estrutura_anterior = estrutura_antigo
                                        formacao_anterior = formacao_antigo
                                        bitola_anterior = bitola_antigo
                                        material_anterior = material_antigo
                                        isolacao_anterior = isolacao_antigo
                                        comprimento_anterior = comprimento_antigo
                                        posse_anterior = posse_antigo
                                        fases_anterior = fases_antigo

                                        executar = True
                                        ' Cleared here and set from the new insert below, so a
                                        ' group never carries the previous group's id.
                                        id = 0
                                    Else
                                        executar = False
                                    End If

                                    If executar = True Then

                                        ' The alimentador lookup uses the un_transformador id
                                        ' found on this line, so this order must be kept. The
                                        ' instalacao text is escaped because it goes into a quoted
                                        ' literal.
                                        id_un_transformador = GetValorCampoTabela("id", Integracao.BD_Falcon & ".`un_transformador`", "`instalacao` = '" & Escapar_Sql_Ramal_Ligacao(instalacao_antigo) & "'", 0, True)
                                        id_alimentador = GetValorCampoTabela("id_alimentador", Integracao.BD_Falcon & ".`un_transformador_dlo`", "`id` = " & id_un_transformador, 0, True)
                                        ' Converts the source phase code into the Falcon
                                        ' tipo_fase_conexao id through the `conversao_nss` schema.
                                        id_tipo_fase_conexao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Escapar_Sql_Ramal_Ligacao(fases_antigo) & "'", 0, True)
                                        s_nox = s_nox_antigo
                                        s_noy = s_noy_antigo
                                        f_nox = f_nox_antigo
                                        f_noy = f_noy_antigo
                                        ' qt_fases counts the characters other than N, and qt_fios
                                        ' counts every character after trimming. For example,
                                        ' "ABCN" gives qt_fases 3 and qt_fios 4, while "AN" gives
                                        ' 1 and 2.
                                        qt_fases = fases_antigo.Replace("N", "").Trim.Length
                                        qt_fios = fases_antigo.Trim.Length
                                        vl_comprimento = comprimento_antigo

                                        ' Passes both the row's own conductor attributes and the
                                        ' second set filled in above, together with the phase
                                        ' code, to find the matching segmento_condutor id.
                                        id_segmento = Get_Id_Segmento(estrutura_antigo, _
                                                                        formacao_antigo, _
                                                                        material_antigo, _
                                                                        isolacao_antigo, _
                                                                        bitola_antigo, _
                                                                        mat_segmento, _
                                                                        iso_segmento, _
                                                                        bit_segmento, _
                                                                        fases_antigo)

                                        ' "D" maps to proprietario 1, and any other POSSE code
                                        ' maps to 2.
                                        id_proprietario = IIf(posse_antigo = "D", 1, 2)

                                        If id_proprietario = 0 Then
                                            id_proprietario = Get_Id_Proprietario_Ponto_Notavel(s_nox, s_noy)
                                        End If

                                        If id_proprietario = 0 Then
                                            id_proprietario = 1
                                        End If

                                        ' The region is looked up from the f coordinates first,
                                        ' then from the s coordinates, and falls back to 1 when
                                        ' neither lookup finds one.
                                        id_regiao = Get_Id_Regiao_Ponto_Notavel(f_nox, f_noy)

                                        If id_regiao = 0 Then
                                            id_regiao = Get_Id_Regiao_Ponto_Notavel(s_nox, s_noy)
                                        End If

                                        If id_regiao = 0 Then
                                            id_regiao = 1
                                        End If

                                        ' Writing 0 into `id` lets MySQL assign the next
                                        ' AUTO_INCREMENT value, as long as the server's SQL mode
                                        ' does not include NO_AUTO_VALUE_ON_ZERO.
                                        strSQL = "INSERT INTO " & Integracao.BD_Falcon & ".`ramal_ligacao` SET"
                                        strSQL &= "  `id` = " & 0
                                        strSQL &= ", `sigla` = ''"
                                        strSQL &= ", `descricao` = ''"
                                        strSQL &= ", `id_distribuidora` = " & id_distribuidora
                                        strSQL &= ", `sg_distribuidora` = '" & Escapar_Sql_Ramal_Ligacao(sg_distribuidora) & "'"
                                        strSQL &= ", `ds_distribuidora` = '" & Escapar_Sql_Ramal_Ligacao(ds_distribuidora) & "'"
                                        strSQL &= ", `id_conjunto_eletrico` = " & id_conjunto_eletrico
                                        strSQL &= ", `sg_conjunto_eletrico` = '" & Escapar_Sql_Ramal_Ligacao(sg_conjunto_eletrico) & "'"
                                        strSQL &= ", `ds_conjunto_eletrico` = '" & Escapar_Sql_Ramal_Ligacao(ds_conjunto_eletrico) & "'"
                                        strSQL &= ", `id_subestacao` = " & id_subestacao
                                        strSQL &= ", `sg_subestacao` = '" & Escapar_Sql_Ramal_Ligacao(sg_subestacao) & "'"
                                        strSQL &= ", `ds_subestacao` = '" & Escapar_Sql_Ramal_Ligacao(ds_subestacao) & "'"
                                        ' An alimentador id of 0 or less is written as NULL, so
                                        ' that row matches nothing in the alimentador update after
                                        ' the loop. The segmento id below is handled the same way.
                                        strSQL &= ", `id_alimentador` = " & IIf(id_alimentador > 0, id_alimentador, "NULL")
                                        strSQL &= ", `id_proprietario` = " & id_proprietario
                                        strSQL &= ", `id_regiao` = " & id_regiao
                                        strSQL &= ", `id_un_transformador` = " & id_un_transformador
                                        strSQL &= ", `id_segmento` = " & IIf(id_segmento > 0, id_segmento, "NULL")
                                        strSQL &= ", `id_tipo_fase_conexao` = " & id_tipo_fase_conexao
                                        strSQL &= ", `qt_fios` = " & qt_fios
                                        strSQL &= ", `qt_fases` = " & qt_fases
                                        strSQL &= ", `vl_comprimento` = " & Set_Double_MySql(vl_comprimento)
                                        strSQL &= ", `s_nox` = " & Set_Double_MySql(s_nox)
                                        strSQL &= ", `s_noy` = " & Set_Double_MySql(s_noy)
                                        strSQL &= ", `f_nox` = " & Set_Double_MySql(f_nox)
                                        strSQL &= ", `f_noy` = " & Set_Double_MySql(f_noy)
                                        strSQL &= ", `padrao` = " & 0
                                        strSQL &= ", `ativo` = " & 1
                                        ' The server supplies the timestamp, so all rows carry the
                                        ' MySQL server's clock rather than the client's.
                                        strSQL &= ", `dt_cadastro` = CURRENT_TIMESTAMP() "
                                        strSQL &= ", `id_antigo` = " & id_antigo

                                        Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                        ' Read right after the insert so the mapping row below,
                                        ' and any later repeats of this group, refer to the row
                                        ' just created.
                                        id = Get_Last_Insert_ID("`ramal_ligacao`", "")

                                        ' The table name has no database prefix, so this insert
                                        ' goes into the connection's current default database.
                                        strSQL = "INSERT INTO `ramal_ligacao_antigo` SET "
                                        strSQL &= " `id_falcon` = " & id
                                        strSQL &= ", `id_antigo` = " & id_antigo

                                        Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                    Else
                                        ' A repeated row gets no `ramal_ligacao` row of its own,
                                        ' only a mapping to the group's id. For example, three
                                        ' adjacent identical rows with NUMIDs 10, 11 and 12 give
                                        ' one `ramal_ligacao` row and three mapping rows that
                                        ' share its id.
                                        strSQL = "INSERT INTO `ramal_ligacao_antigo` SET "
                                        strSQL &= " `id_falcon` = " & id
                                        strSQL &= ", `id_antigo` = " & id_antigo

                                        Clas_MySQL.Adodb_Connection.Execute(strSQL)
                                    End If

                                    .MoveNext()

                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)
                                End While

                                ' The second progress bar has six steps, one for each of the
                                ' joined updates that follow.
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 6)

                                ' Each update copies a lookup table's values into the new rows
                                ' through a single join, instead of one lookup per inserted row.
                                ' Rows whose id has no match in the lookup table, including those
                                ' with a NULL id, keep these columns as the insert left them.
                                strSQL = "UPDATE " & Integracao.BD_Falcon & ".`ramal_ligacao` `a`, " & Integracao.BD_Falcon & ".`alimentador` `b` SET  " & _
                                     " `a`.`sg_alimentador` = `b`.`sigla`, " & _
                                     "`a`.`ds_alimentador` = `b`.`descricao` " & _
                                     "WHERE `a`.`id_alimentador` = `b`.`id` "

                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                strSQL = "UPDATE " & Integracao.BD_Falcon & ".`ramal_ligacao` `a`, " & Integracao.BD_Falcon & ".`proprietario` `b` SET  " & _
                                              " `a`.`sg_proprietario` = `b`.`sigla`, " & _
                                              "`a`.`ds_proprietario` = `b`.`descricao` " & _
                                              "WHERE `a`.`id_proprietario` = `b`.`id` "

                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                strSQL = "UPDATE " & Integracao.BD_Falcon & ".`ramal_ligacao` `a`, " & Integracao.BD_Falcon & ".`regiao` `b` SET  " & _
                                               " `a`.`sg_regiao` = `b`.`sigla`, " & _
                                               "`a`.`ds_regiao` = `b`.`descricao` " & _
                                               "WHERE `a`.`id_regiao` = `b`.`id` "

                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' This update copies the instalacao field, not a sigla, into
                                ' in_un_transformador.
                                strSQL = "UPDATE " & Integracao.BD_Falcon & ".`ramal_ligacao` `a`, " & Integracao.BD_Falcon & ".`un_transformador` `b` SET  " & _
                                              " `a`.`in_un_transformador` = `b`.`instalacao`, " & _
                                              "`a`.`ds_un_transformador` = `b`.`descricao` " & _
                                              "WHERE `a`.`id_un_transformador` = `b`.`id` "

                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                strSQL = "UPDATE " & Integracao.BD_Falcon & ".`ramal_ligacao` `a`, " & Integracao.BD_Falcon & ".`segmento_condutor` `b` SET  " & _
                                              " `a`.`sg_segmento` = `b`.`sigla`, " & _
                                              "`a`.`ds_segmento` = `b`.`descricao` " & _
                                              "WHERE `a`.`id_segmento` = `b`.`id` "

                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                strSQL = "UPDATE " & Integracao.BD_Falcon & ".`ramal_ligacao` `a`, " & Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` SET  " & _
                                              " `a`.`sg_tipo_fase_conexao` = `b`.`sigla`, " & _
                                              "`a`.`ds_tipo_fase_conexao` = `b`.`descricao` " & _
                                              "WHERE `a`.`id_tipo_fase_conexao` = `b`.`id` "

                                Clas_MySQL.Adodb_Connection.Execute(strSQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Makes the deletes, inserts and all six updates visible together.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                            End If

                            ' The recordset is closed only when it was found open; the Finally
                            ' block then drops the reference.
                            .Close()

                        End If
                    End With
                    ' This is also reached when the query returns no rows.
                    MsgBox("OK")
                End If
            End If

        Catch ex As Exception
            ' ROLLBACK is also sent when the exception comes before START TRANSACTION. In every
            ' case, the ALTER TABLE statements and the Backup_Restaure_Segmento_Condutor call are
            ' not undone.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")

            MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            rs = Nothing
            ' Runs on every path, including when Connect_Oracle returned False.
            Clas_Oracle.Disconnect_Oracle()
        End Try


    End Sub

#End Region


#End Region

End Class
