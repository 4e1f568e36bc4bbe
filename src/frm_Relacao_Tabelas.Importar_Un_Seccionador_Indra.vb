' Rebuilds the MySQL switch-unit tables from the Oracle source table USECCIONADORA_LT, joined to
' REDEPRIMARIA_LT to get each unit's feeder. Each source row has its codes turned into target ids
' through the `conversao_nss` mapping tables. It is then written as one row in each of
' `un_seccionador`, `un_seccionador_del` and `un_seccionador_dlo`, and the three rows share the
' auto-increment id of the first. After all rows are inserted, sixteen set-based UPDATEs copy
' sigla, descricao or valor from the lookup tables into the denormalised columns, so they must run
' after the loop. The wipe, the inserts and the updates are issued between START TRANSACTION and
' COMMIT, with ROLLBACK sent on any exception, while the Oracle connection is opened at the start
' and released in the Finally block.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Dic

Imports ADODB

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "Geo_Elemento -> Transformador_MT"

    ''' <summary>
    ''' Adodb_Connection is used here without being opened, so the MySQL side must already be
    ''' connected when this runs; only the Oracle connection is opened and closed inside the method.
    ''' </summary>
    Private Sub Importar_Un_Seccionador_Indra()
        Dim Sql As String = ""
        ' Filled by Query_Consult_Oracle with the joined source rows and walked forward once with
        ' MoveNext.
        Dim rs As New ADODB.Recordset

        ' Each v-prefixed local holds one column of the current Oracle row and is overwritten on
        ' every pass; the value used for a NULL column is chosen where the field is read, not in
        ' these declarations.
        Dim vInstalacao As String = ""
        Dim vTipoUnidade As String = ""        'Codigo
        Dim vFases As String = ""              'ABCN
        Dim vQtFases As Integer = 0
        Dim vNOX As Double = 0
        Dim vNOY As Double = 0
        Dim vEnderecoChave As String = ""
        Dim vPosicaoNormal As String = ""      'NA, NF
        Dim vEstado As String = ""
        Dim vEstadoOperacao As String = ""     'A, a, F, f
        Dim vCapacidadeCorrente As Double = 0
        Dim vInterrupcaoAssimetica As Double = 0
        Dim vEloFusivel As String = ""         'C, F
        Dim vTelecomandada As String = ""      'S, N
        Dim vNumidTransformador As String = ""
        Dim vDataInstalacao As Date = Nothing 'Date
        Dim vTipoControle As Integer = 0
        Dim vMeioIsolante As Integer = 0
        Dim vTensaoNominal As Integer = 0
        Dim vAlimentador As String = ""
        '================================================================================
        'Variaveis
        '================================================================================
        Dim Id As Double = 0

        ' The distributor, electrical set and substation ids are fixed for the whole run, and
        ' their sigla and descricao are fetched once here, before the loop, then written unchanged
        ' into every `un_seccionador_dlo` row.
        Dim id_distribuidora As Double = 44
        Dim sigla_distribuidora As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`distribuidora`", "id = " & id_distribuidora, "", True)
        Dim descricao_distribuidora As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`distribuidora`", "id = " & id_distribuidora, "", True)

        Dim id_conjunto_eletrico As Double = 1
        Dim sigla_conjunto_eletrico As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & id_conjunto_eletrico, "", True)
        Dim descricao_conjunto_eletrico As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & id_conjunto_eletrico, "", True)

        Dim id_subestacao As Double = 1
        Dim sigla_subestacao As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`subestacao`", "id = " & id_conjunto_eletrico, "", True)
        Dim descricao_subestacao As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`subestacao`", "id = " & id_conjunto_eletrico, "", True)

        ' Owner, region, voltage group and the starting values of the lookup ids are constants;
        ' the lookups in the loop overwrite the lookup ids on every row, while id_grupo_tensao,
        ' id_proprietario and id_regiao keep these values for all rows.
        Dim id_proprietario As Double = 1

        Dim id_regiao As Double = 1
        Dim id_grupo_tensao As Double = 2
        Dim id_tipo_unidade As Double = 1
        Dim id_situacao As Double = 1
        Dim id_posicao_normal As Double = 1
        Dim id_posicao_estado As Double = 1
        Dim id_tipo_controle As Double = 1

        Dim id_un_transformador As Double = 0

        Dim Instalacao_Antiga As String = ""
        Dim Descricao As String = ""

        Dim Dt_Cadastro As Date = Nothing
        Dim Dt_Instalacao As Date = Nothing

        Dim Telecomandada As Boolean = False

        'Flag abertura e fechamento
        Dim f_nox As Double = 0
        Dim f_noy As Double = 0

        Dim id_antigo As Double = 0

        'Dados

        Dim id_classe_tensao As Double = 0
        ' These ids and qt_fases feed only the `un_seccionador_del` insert, while id_alimentador
        ' feeds only the `un_seccionador_dlo` insert.
        Dim id_meio_isolante As Double = 0
        Dim id_capacidade_elo_fusivel As Double = 0
        Dim id_tipo_corrente As Double = 0
        Dim id_interrupcao_assimetrica As Double = 0
        Dim id_tipo_fase_conexao As Double = 0
        Dim qt_fases As Integer = 0

        Dim id_alimentador As Double = 0
        '_____________________________________________________________

        Try
            '=================================================================================
            'Abrir tabela Temporaria
            '=================================================================================

            Sql = "SELECT " _
                & "U.INSTALACAO, " _
                & "U.TIPOUNIDADE, " _
                & "U.FASES, " _
                & "U.QTDFASES, " _
                & "U.NOX, " _
                & "U.NOY, " _
                & "U.ENDERECO, " _
                & "U.POSICAO_NORMAL, " _
                & "U.ESTADO, " _
                & "U.ESTADO_OPERACAO, " _
                & "U.I_NOMINAL," _
                & "U.CIA, " _
                & "U.ELO_FUSIVEL, " _
                & "U.TELECOMANDADA, " _
                & "U.NUMID, " _
                & "U.DATA_INSTALACAO," _
                & "U.COD_TIPO_CONTROLE, " _
                & "U.COD_TIPO_ISOLAMENTO, " _
                & "U.COD_CLASSE_TENSAO, " _
                & "R.ALIMENTADOR " _
                & " FROM " & Oracle_User_Name.ToUpper & ".USECCIONADORA_LT U" _
                & " LEFT JOIN " & Oracle_User_Name.ToUpper & ".REDEPRIMARIA_LT R ON(R.USECCIONADORA = U.INSTALACAO)" _
                & " ORDER BY U.INSTALACAO ASC"

            ' If the Oracle connection or the query returns False, nothing is written on the MySQL
            ' side and no message is shown, but the Finally block still calls Disconnect_Oracle.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                ' Because of the LEFT JOIN, a unit matching several REDEPRIMARIA_LT rows arrives
                ' once per match and is inserted once per match, each time with a new id. A unit
                ' with no match arrives once with a null ALIMENTADOR.
                If Query_Consult_Oracle(Sql, rs, False, True) Then

                    'OK passou pelos dois

                    With rs
                        ' When the recordset is not open or holds no rows, the ALTER, the deletes
                        ' and the inserts are all skipped, so the existing MySQL data stays as it
                        ' was.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then


                                ' MySQL commits implicitly on ALTER TABLE, so this has to stay
                                ' ahead of START TRANSACTION; moved into the transaction it would
                                ' end it. The table still holds its rows here, so MySQL keeps the
                                ' counter above the highest existing id and new ids continue from
                                ' there in INSTALACAO order. Only id_antigo carries the source
                                ' NUMID.
                                Sql = "ALTER TABLE " & Integracao.BD_Falcon & ".`un_seccionador` AUTO_INCREMENT = 1"
                                Adodb_Connection.Execute(Sql)

                                '###################################################################################################
                                'BEGINTRANS PARA O OPERADOR
                                'BEGIN TRANS
                                '###################################################################################################
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' The two tables keyed by the parent's id are emptied before
                                ' `un_seccionador` itself. All three deletes run after START
                                ' TRANSACTION, so the ROLLBACK in the Catch block is issued
                                ' against them as well as against the inserts.
                                Sql = "DELETE FROM " & Integracao.BD_Falcon & ".`un_seccionador_del`"
                                Adodb_Connection.Execute(Sql)

                                Sql = "DELETE FROM " & Integracao.BD_Falcon & ".`un_seccionador_dlo`"
                                Adodb_Connection.Execute(Sql)

                                Sql = "DELETE FROM " & Integracao.BD_Falcon & ".`un_seccionador`"
                                Adodb_Connection.Execute(Sql)

                                ' Sets the first bar's range to the row count; each pass of the
                                ' loop then advances it by one.
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                                Do Until .EOF
                                    '===================================================================================================
                                    'Leitura
                                    '===================================================================================================
                                    vInstalacao = IIf(IsDBNull(.Fields("INSTALACAO").Value), "", .Fields("INSTALACAO").Value)
                                    vTipoUnidade = IIf(IsDBNull(.Fields("TIPOUNIDADE").Value), "", .Fields("TIPOUNIDADE").Value)
                                    vFases = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)
                                    vQtFases = IIf(IsDBNull(.Fields("QTDFASES").Value), "0", .Fields("QTDFASES").Value)
                                    vNOX = IIf(IsDBNull(.Fields("NOX").Value), "0", .Fields("NOX").Value)
                                    vNOY = IIf(IsDBNull(.Fields("NOY").Value), "0", .Fields("NOY").Value)
                                    vEnderecoChave = IIf(IsDBNull(.Fields("ENDERECO").Value), "", .Fields("ENDERECO").Value)
                                    vPosicaoNormal = IIf(IsDBNull(.Fields("POSICAO_NORMAL").Value), "", .Fields("POSICAO_NORMAL").Value)
                                    vEstado = IIf(IsDBNull(.Fields("ESTADO").Value), "", .Fields("ESTADO").Value)
                                    vEstadoOperacao = IIf(IsDBNull(.Fields("ESTADO_OPERACAO").Value), "", .Fields("ESTADO_OPERACAO").Value)
                                    vCapacidadeCorrente = IIf(IsDBNull(.Fields("I_NOMINAL").Value), "0", .Fields("I_NOMINAL").Value)
                                    vInterrupcaoAssimetica = IIf(IsDBNull(.Fields("CIA").Value), "0", .Fields("CIA").Value)
                                    vEloFusivel = IIf(IsDBNull(.Fields("ELO_FUSIVEL").Value), "", .Fields("ELO_FUSIVEL").Value)
                                    ' A NULL TELECOMANDADA becomes "N", which the conversion below
                                    ' turns into False.
                                    vTelecomandada = IIf(IsDBNull(.Fields("TELECOMANDADA").Value), "N", .Fields("TELECOMANDADA").Value)
                                    ' A NULL NUMID becomes "0", which passes IsNumeric and is
                                    ' stored as id_antigo 0.
                                    vNumidTransformador = IIf(IsDBNull(.Fields("NUMID").Value), "0", .Fields("NUMID").Value)
                                    ' A NULL installation date becomes "1900-01-01", converted on
                                    ' assignment to the Date 1 January 1900, and that same date
                                    ' later serves as the registration date.
                                    vDataInstalacao = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value), "1900-01-01", .Fields("DATA_INSTALACAO").Value)
                                    vTipoControle = IIf(IsDBNull(.Fields("COD_TIPO_CONTROLE").Value), "0", .Fields("COD_TIPO_CONTROLE").Value)
                                    vMeioIsolante = IIf(IsDBNull(.Fields("COD_TIPO_ISOLAMENTO").Value), "0", .Fields("COD_TIPO_ISOLAMENTO").Value)
                                    vTensaoNominal = IIf(IsDBNull(.Fields("COD_CLASSE_TENSAO").Value), "0", .Fields("COD_CLASSE_TENSAO").Value)
                                    ' A NULL feeder, including a unit with no REDEPRIMARIA_LT
                                    ' match, is looked up under the code '000'.
                                    vAlimentador = IIf(IsDBNull(.Fields("ALIMENTADOR").Value), "000", .Fields("ALIMENTADOR").Value)

                                    '===================================================================================================
                                    'Gravação
                                    '===================================================================================================
                                    Instalacao_Antiga = vInstalacao
                                    ' The unit's address is what becomes its descricao in the
                                    ' target table.
                                    Descricao = vEnderecoChave

                                    ' Each code lookup selects id_falcon from a `conversao_nss`
                                    ' table where codigo_sgd equals the source code, and passes 1
                                    ' as the fourth argument, the same value the ids start with
                                    ' above. Text codes go through Set_String_MySql before being
                                    ' placed inside quotes.
                                    id_tipo_unidade = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_unidade`", "codigo_sgd = '" & Set_String_MySql(vTipoUnidade, False) & "'", 1, True)
                                    id_situacao = 1
                                    ' The normal position comes from POSICAO_NORMAL and the state
                                    ' from ESTADO, each through its own mapping table.
                                    id_posicao_normal = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_posicao_normal_operacao`", "codigo_sgd = '" & Set_String_MySql(vPosicaoNormal, False) & "'", 1, True)
                                    id_posicao_estado = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_posicao_estado_operacao`", "codigo_sgd = '" & Set_String_MySql(vEstado, False) & "'", 1, True)
                                    ' The integer code is concatenated into a quoted literal, so
                                    ' the match is a string comparison: a control code 3 looks for
                                    ' codigo_sgd = '3', and a stored '03' would not match.
                                    id_tipo_controle = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_controle`", "codigo_sgd = '" & vTipoControle & "'", 1, True)
                                    Dt_Instalacao = vDataInstalacao

                                    ' Only the exact value "N" gives False. Any other value,
                                    ' including "S" or an empty string, gives True.
                                    Telecomandada = IIf(vTelecomandada = "N", False, True)
                                    '_______________________________________________________________________

                                    f_nox = vNOX
                                    ' The coordinates pass through unchanged; a unit whose NOX or
                                    ' NOY was NULL is stored at coordinate 0.
                                    f_noy = vNOY
                                    Dt_Cadastro = Dt_Instalacao
                                    ' A NUMID that IsNumeric rejects, such as one containing
                                    ' letters, is stored as id_antigo 0. A numeric one is
                                    ' converted to the Double it assigns to.
                                    id_antigo = IIf(IsNumeric(vNumidTransformador), vNumidTransformador, 0)

                                    '_______________________________________________________________________

                                    id_alimentador = GetValorCampoTabela("id_falcon", "`conversao_nss`.`alimentador`", "codigo_sgd = '" & Set_String_MySql(vAlimentador, False) & "'", 1, True)
                                    ' As with the control type, the integer voltage-class and
                                    ' insulation codes are matched as quoted strings.
                                    id_classe_tensao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_classe_tensao`", "codigo_sgd = '" & vTensaoNominal & "'", 1, True)
                                    id_meio_isolante = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_meio_isolante`", "codigo_sgd = '" & vMeioIsolante & "'", 1, True)
                                    id_capacidade_elo_fusivel = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_capacidade_elo_fusivel`", "codigo_sgd = '" & Set_String_MySql(vEloFusivel, False) & "'", 1, True)
                                    ' Adding 0 makes MySQL turn codigo_sgd into a number before
                                    ' comparing. A current of 400 therefore matches a stored code
                                    ' of '400' or '400.00', which a plain string comparison would
                                    ' not.
                                    id_tipo_corrente = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_corrente`", "(codigo_sgd+0) = " & Set_Double_MySql(vCapacidadeCorrente) & "", 1, True)
                                    ' The asymmetric interruption value is matched numerically in
                                    ' the same way as the rated current.
                                    id_interrupcao_assimetrica = GetValorCampoTabela("id_falcon", "`conversao_nss`.`interrupcao_assimetrica`", "(codigo_sgd+0) = " & Set_Double_MySql(vInterrupcaoAssimetica) & "", 1, True)
                                    id_tipo_fase_conexao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Set_String_MySql(vFases, False) & "'", 1, True)

                                    ' The phase count is copied straight from QTDFASES, with no
                                    ' mapping table.
                                    qt_fases = vQtFases

                                    ' Clearing Id on every row makes the check after the insert
                                    ' fetch a fresh auto-increment id each time, rather than
                                    ' reusing the previous row's.
                                    Id = 0

                                    ' No `id` is given, so MySQL assigns the next auto-increment
                                    ' value, and the rows after the ALTER follow the INSTALACAO
                                    ' order of the source query.
                                    Sql = "INSERT INTO " & Integracao.BD_Falcon & ".`un_seccionador` SET"
                                    Sql &= "  `instalacao` = '" & Set_String_MySql(Instalacao_Antiga, False) & "'"
                                    Sql &= ", `descricao` = '" & Set_String_MySql(Descricao, False) & "'"

                                    Sql &= ", `id_grupo_tensao` = " & id_grupo_tensao
                                    Sql &= ", `id_tipo_unidade` = " & id_tipo_unidade
                                    Sql &= ", `id_situacao` = " & id_situacao
                                    Sql &= ", `id_posicao_normal` = " & id_posicao_normal
                                    Sql &= ", `id_posicao_estado` = " & id_posicao_estado
                                    Sql &= ", `id_tipo_controle` = " & id_tipo_controle

                                    Sql &= ", `id_un_transformador` = " & IIf(id_un_transformador > 0, id_un_transformador, "NULL")

                                    ' Set_Date_MySql formats the installation date for the quoted
                                    ' literal; a missing source date arrives here as 1 January
                                    ' 1900.
                                    Sql &= ", `dt_instalacao` = '" & Set_Date_MySql(Dt_Instalacao, False) & "'"
                                    Sql &= ", `telecomandada` = " & IIf(Telecomandada, 1, 0)

                                    Sql &= ", `f_nox` = " & Set_Double_MySql(f_nox)
                                    Sql &= ", `f_noy` = " & Set_Double_MySql(f_noy)

                                    ' Every imported unit is written with padrao 0 and ativo 1.
                                    Sql &= ", `padrao` = 0"
                                    Sql &= ", `ativo` = 1"

                                    ' The registration date is the installation date, since no
                                    ' separate registration date exists in the source query.
                                    Sql &= ", `dt_cadastro` = '" & Set_Date_MySql(Dt_Cadastro, False) & "'"

                                    ' id_antigo is the only column that carries the source NUMID;
                                    ' the new row's own id comes from the auto-increment.
                                    Sql &= ", `id_antigo` = " & id_antigo

                                    ' Only this parent insert creates an id; the next two inserts
                                    ' reuse it, so their order after this statement matters.
                                    Adodb_Connection.Execute(Sql)

                                    '== Autonumeração
                                    '==================================================================================================================================================
                                    If Id = 0 Then Id = Get_Last_Insert_ID("`un_seccionador`", "")

                                    'id_un_seccionador
                                    Sql = "INSERT INTO " & Integracao.BD_Falcon & ".`un_seccionador_del` SET"
                                    ' The detail row takes the id read right after the parent
                                    ' insert, which pairs it one-to-one with the `un_seccionador`
                                    ' row.
                                    Sql &= "  `id` = " & Id
                                    ' Every id below comes from this row's lookups; their
                                    ' descriptive columns are left for the UPDATEs after the loop.
                                    Sql &= ", `id_classe_tensao` = " & id_classe_tensao
                                    Sql &= ", `id_meio_isolante` = " & id_meio_isolante

                                    Sql &= ", `id_capacidade_elo_fusivel` = " & id_capacidade_elo_fusivel
                                    Sql &= ", `id_tipo_corrente` = " & id_tipo_corrente
                                    Sql &= ", `id_interrupcao_assimetrica` = " & id_interrupcao_assimetrica
                                    Sql &= ", `id_tipo_fase_conexao` = " & id_tipo_fase_conexao
                                    Sql &= ", `qt_fases` = " & qt_fases

                                    Adodb_Connection.Execute(Sql)
                                    '==================================================================================================================================================

                                    Sql = "INSERT INTO " & Integracao.BD_Falcon & ".`un_seccionador_dlo` SET"
                                    ' The location row uses the same id, so each unit ends with
                                    ' exactly one row in each of the three tables.
                                    Sql &= "  `id` = " & Id
                                    ' Distributor, electrical set and substation values are the
                                    ' constants fetched before the loop and are identical on every
                                    ' row.
                                    Sql &= ", `id_distribuidora` = " & id_distribuidora
                                    Sql &= ", `sg_distribuidora` = '" & Set_String_MySql(sigla_distribuidora, False) & "'"
                                    Sql &= ", `ds_distribuidora` = '" & Set_String_MySql(descricao_distribuidora, False) & "'"
                                    Sql &= ", `id_conjunto_eletrico` = " & id_conjunto_eletrico
                                    Sql &= ", `sg_conjunto_eletrico` = '" & Set_String_MySql(sigla_conjunto_eletrico, False) & "'"
                                    Sql &= ", `ds_conjunto_eletrico` = '" & Set_String_MySql(descricao_conjunto_eletrico, False) & "'"
                                    Sql &= ", `id_subestacao` = " & id_subestacao
                                    Sql &= ", `sg_subestacao` = '" & Set_String_MySql(sigla_subestacao, False) & "'"
                                    Sql &= ", `ds_subestacao` = '" & Set_String_MySql(descricao_subestacao, False) & "'"
                                    ' The feeder id is the only per-row value in this table; owner
                                    ' and region are the fixed ids declared above.
                                    Sql &= ", `id_alimentador` = " & id_alimentador
                                    Sql &= ", `id_proprietario` = " & id_proprietario
                                    Sql &= ", `id_regiao` = " & id_regiao

                                    Adodb_Connection.Execute(Sql)

                                    ' The move comes before the progress call; skipping it would
                                    ' leave the loop re-reading the same row forever.
                                    .MoveNext()

                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1)
                                Loop

                                ' The range of 16 equals the number of UPDATEs that follow: seven
                                ' on `un_seccionador`, six on `un_seccionador_del` and three on
                                ' `un_seccionador_dlo`, each followed by one step.
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 16)

                                '==================================================================================================================================================
                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " & Integracao.BD_Falcon & ".`tipo_grupo_tensao` `b` SET " _
                                    & "  `a`.`sg_grupo_tensao` = `b`.`sigla`, `a`.`ds_grupo_tensao` = `b`.`descricao` WHERE `a`.`id_grupo_tensao` = `b`.`id` "
                                ' Each UPDATE joins the target table to one lookup table on the
                                ' stored id and copies its columns in a single statement. Rows
                                ' whose id has no match in the lookup table are left unchanged.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " & Integracao.BD_Falcon & ".`tipo_unidade` `b` SET " _
                                    & "  `a`.`sg_tipo_unidade` = `b`.`sigla`, `a`.`ds_tipo_unidade` = `b`.`descricao` WHERE `a`.`id_tipo_unidade` = `b`.`id` "
                                ' Fills the unit-type sigla and descricao from `tipo_unidade`,
                                ' using the id mapped in the loop.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " & Integracao.BD_Falcon & ".`situacao_un_seccionador` `b` SET " _
                                    & "  `a`.`sg_situacao` = `b`.`sigla`, `a`.`ds_situacao` = `b`.`descricao` WHERE `a`.`id_situacao` = `b`.`id` "
                                ' The status lookup uses `situacao_un_seccionador`, and every row
                                ' was written with id_situacao 1.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " & Integracao.BD_Falcon & ".`tipo_posicao_normal_operacao` `b` SET " _
                                    & "  `a`.`sg_posicao_normal` = `b`.`sigla`, `a`.`ds_posicao_normal` = `b`.`descricao` WHERE `a`.`id_posicao_normal` = `b`.`id` "
                                ' The normal and operating positions are filled from separate
                                ' lookup tables, matching the two mappings made in the loop.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " & Integracao.BD_Falcon & ".`tipo_posicao_estado_operacao` `b` SET " _
                                    & "  `a`.`sg_posicao_estado` = `b`.`sigla`, `a`.`ds_posicao_estado` = `b`.`descricao` WHERE `a`.`id_posicao_estado` = `b`.`id` "
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                ' Control type is the last value resolved from the lookup tables
                                ' for `un_seccionador` itself.
                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " & Integracao.BD_Falcon & ".`tipo_controle` `b` SET " _
                                    & "  `a`.`sg_tipo_controle` = `b`.`sigla`, `a`.`ds_tipo_controle` = `b`.`descricao` WHERE `a`.`id_tipo_controle` = `b`.`id` "
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador` `a`, " & Integracao.BD_Falcon & ".`un_transformador` `b` SET " _
                                    & "  `a`.`in_un_transformador` = `b`.`instalacao`, `a`.`ds_un_transformador` = `b`.`descricao` WHERE `a`.`id_un_transformador` = `b`.`id` "
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                '==================================================================================================================================================
                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_classe_tensao` `b` SET " _
                                    & "  `a`.`vl_classe_tensao` = `b`.`valor`, `a`.`ds_classe_tensao` = `b`.`descricao` WHERE `a`.`id_classe_tensao` = `b`.`id` "
                                ' For voltage class, current and asymmetric interruption, the
                                ' numeric `valor` is copied into a vl_ column instead of a sigla.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_meio_isolante` `b` SET " _
                                    & "  `a`.`sg_meio_isolante` = `b`.`sigla`, `a`.`ds_meio_isolante` = `b`.`descricao` WHERE `a`.`id_meio_isolante` = `b`.`id` "
                                ' The insulation medium and fuse-link capacity fill sg_ and ds_
                                ' columns from their own lookup tables.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)


                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_capacidade_elo_fusivel` `b` SET " _
                                    & "  `a`.`sg_capacidade_elo_fusivel` = `b`.`sigla`, `a`.`ds_capacidade_elo_fusivel` = `b`.`descricao` WHERE `a`.`id_capacidade_elo_fusivel` = `b`.`id` "
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_corrente` `b` SET " _
                                    & "  `a`.`vl_tipo_corrente` = `b`.`valor`, `a`.`ds_tipo_corrente` = `b`.`descricao` WHERE `a`.`id_tipo_corrente` = `b`.`id` "
                                ' Copies the current value that was matched numerically in the
                                ' loop.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)


                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_del` `a`, " & Integracao.BD_Falcon & ".`interrupcao_assimetrica` `b` SET " _
                                    & "  `a`.`vl_interrupcao_assimetrica` = `b`.`valor`, `a`.`ds_interrupcao_assimetrica` = `b`.`descricao` WHERE `a`.`id_interrupcao_assimetrica` = `b`.`id` "
                                ' Copies the interruption value that was matched numerically in
                                ' the loop.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)


                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` SET " _
                                    & "  `a`.`sg_tipo_fase_conexao` = `b`.`sigla`, `a`.`ds_tipo_fase_conexao` = `b`.`descricao` WHERE `a`.`id_tipo_fase_conexao` = `b`.`id` "
                                ' Phase connection is the last lookup filled on the detail table.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                '==================================================================================================================================================
                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_dlo` `a`, " & Integracao.BD_Falcon & ".`proprietario` `b` SET " _
                                    & "  `a`.`sg_proprietario` = `b`.`sigla`, `a`.`ds_proprietario` = `b`.`descricao` WHERE `a`.`id_proprietario` = `b`.`id` "
                                ' Owner and region were written as the same constant on every row,
                                ' so these two statements set the same sigla and descricao on all
                                ' location rows.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_dlo` `a`, " & Integracao.BD_Falcon & ".`regiao` `b` SET " _
                                    & "  `a`.`sg_regiao` = `b`.`sigla`, `a`.`ds_regiao` = `b`.`descricao` WHERE `a`.`id_regiao` = `b`.`id` "
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)

                                Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_seccionador_dlo` `a`, " & Integracao.BD_Falcon & ".`alimentador` `b` SET " _
                                    & "  `a`.`sg_alimentador` = `b`.`sigla`, `a`.`ds_alimentador` = `b`.`descricao` WHERE `a`.`id_alimentador` = `b`.`id` "
                                ' The feeder is the only per-row id on the location table, so it
                                ' is the only one of these three updates whose values can differ
                                ' from row to row.
                                Adodb_Connection.Execute(Sql)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1)


                                ' Reached only when every delete, insert and update above has run
                                ' without an exception; any failure jumps to the Catch block
                                ' instead.
                                Adodb_Connection.Execute("COMMIT")
                                '###################################################################################################
                                'COMMIT 
                                '###################################################################################################
                            End If 'Existe Registro
                            ' The recordset is closed here only on the path where it was open.
                            .Close()
                        End If 'State Redeprimaria_LT
                    End With

                    ' This message also appears when the recordset is closed or empty, because
                    ' those branches fall through to here.
                    MsgBox("OK")
                End If 'Consulta SQL OK
            End If 'Conecta Oracle Falcon

        Catch ex As Exception
            '###################################################################################################
            'ROLLBACK
            '###################################################################################################
            Adodb_Connection.Execute("ROLLBACK")
            ' The error text comes from the exception message, shown after ROLLBACK has been sent
            ' on the MySQL connection.
            MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            '==================================================================================
            'Errors
            '==================================================================================
            rs = Nothing
            ' Runs on success, on failure and when the query returned nothing, so the Oracle
            ' connection opened at the start is always released before the method returns.
            Disconnect_Oracle()
        End Try

    End Sub

#End Region

End Class
