' Rebuilds the MySQL consumer-unit tables from the Oracle CONSUMIDOR_LT table. Each source row
' becomes one un_consumidor row and one un_consumidor_dlo row that share the same id. Coded source
' values (phases, group, voltage, class, subclass, status, street) are turned into local ids
' through the `conversao_nss` tables. The transformer, feeder, notable point, region and address
' hierarchy are resolved from tables already present in the Falcon and Cep databases. After the
' row loop, multi-table UPDATE statements copy abbreviations and descriptions into both tables by
' id; the clearing, inserts and updates share one MySQL transaction on Adodb_Connection, while the
' Oracle connection is opened at the start and closed in Finally.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Partial Public Class frm_Relacao_Tabelas
    Inherits Form

#Region "Metodos DFT"

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its inputs are the Oracle connection settings, the
    ''' Integracao database names and the fixed ids declared below. Its outputs are the rewritten
    ''' tables plus an "OK" or error message box.
    ''' </summary>
    Private Sub Importar_Un_Consumidor()
        Dim sSQL As String = ""
        Dim orRs As New ADODB.Recordset
        Dim myID As Double = 0
        Dim tID As Double = 0
        Dim aID As Double = 0
        Dim nID As Double = 0
        ' The starting 9 never reaches an insert, because the tipo_tensao_uc lookup replaces tsID
        ' in every iteration before the INSERT reads it.
        Dim tsID As Double = 9
        Dim clID As Double = 0
        Dim clsID As Double = 0
        Dim gtID As Double = 0
        Dim cidadeID As Double = 0
        Dim ufID As Double = 0
        Dim tnID As Double = 0
        Dim distritoID As Double = 0
        Dim bairroID As Double = 0
        Dim stID As Double = 0
        ' The distributor (44), electrical set (1) and substation (1) are fixed for the whole
        ' import. Their sigla and descricao are read once here, before the loop, and the same
        ' values are written into every un_consumidor_dlo row.
        Dim distID As Double = 44

        Dim distSG As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`distribuidora`", "id = " & distID, "", True)
        Dim distDS As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`distribuidora`", "id = " & distID, "", True)

        Dim ceID As Double = 1

        Dim ceSG As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & ceID, "", True)
        Dim ceDS As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & ceID, "", True)

        Dim subID As Double = 1

        Dim subSG As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`subestacao`", "id = " & subID, "", True)
        Dim subDS As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`subestacao`", "id = " & subID, "", True)

        Dim pontoID As Double = 0
        Dim vnx As Double = 0
        Dim vny As Double = 0
        Dim logID As Double = 0
        Dim reg As Double = 0

        Dim inst As String = ""
        Dim conta As String = ""

        Dim nox As Double = 0
        Dim noy As Double = 0
        Dim noxpe As Double = 0
        Dim noype As Double = 0

        Dim numFases As String = ""
        Dim classe As String = ""
        Dim grupo As String = ""
        Dim tipo As String = ""

        Dim xNOME As String = ""
        Dim logradouro As String = ""
        Dim numero As String = ""
        Dim compl As String = ""
        Dim bairro As String = ""

        Dim datc As DateTime = Nothing
        Dim tensao As String = ""
        Dim status As String = ""

        Dim nid_ant As String = ""

        Try
            ' The query has no WHERE clause, so every CONSUMIDOR_LT row is imported. The schema is
            ' the Oracle user name in upper case.
            sSQL = "SELECT INSTALACAO, CONTA, NOX, NOY, NOXPE, NOYPE, FASES, CLASSE, GRUPO, TIPO, NOME, LOGRADOURO, NUMERO, COMPLEMENTO, BAIRRO, DATA_LIGACAO, TENSAO_FORNEC, STATUS_LIG, NUMID FROM " & Oracle_User_Name.ToUpper & ".CONSUMIDOR_LT "

            ' If the connection or the query returns False, the method ends with no message and no
            ' MySQL change. Finally still disconnects from Oracle.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                If Query_Consult_Oracle(sSQL, orRs, False, True) Then
                    With orRs
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' With zero source rows, the target tables are neither reset nor
                            ' cleared, and no transaction is started or committed.
                            If .RecordCount > 0 Then
                                ' The ALTER TABLE statements run before START TRANSACTION,
                                ' because in MySQL ALTER TABLE commits implicitly. The deletes
                                ' run inside the transaction, so the ROLLBACK in the Catch block
                                ' brings back the cleared rows.
                                sSQL = "ALTER TABLE " & Integracao.BD_Falcon & ".`un_consumidor_dft` AUTO_INCREMENT = 1"
                                Adodb_Connection.Execute(sSQL)
                                ' When the table still has rows, the counter moves to just past
                                ' the highest id. un_consumidor_dlo takes its ids from this
                                ' table, so it needs no reset of its own.
                                sSQL = "ALTER TABLE " & Integracao.BD_Falcon & ".`un_consumidor` AUTO_INCREMENT = 1"
                                Adodb_Connection.Execute(sSQL)
                                Adodb_Connection.Execute("START TRANSACTION")
                                sSQL = "DELETE FROM " & Integracao.BD_Falcon & ".`un_consumidor_dft`"
                                Adodb_Connection.Execute(sSQL)
                                sSQL = "DELETE FROM " & Integracao.BD_Falcon & ".`un_consumidor_dlo`"
                                Adodb_Connection.Execute(sSQL)

                                sSQL = "DELETE FROM " & Integracao.BD_Falcon & ".`un_consumidor`"
                                Adodb_Connection.Execute(sSQL)
                                ' Sizes the main progress bar to the record count. The call after
                                ' each MoveNext advances it by one.
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)
                                Do Until .EOF
                                    ' A NULL installation becomes "0000". That text is then used
                                    ' in the transformer lookup below, so it only matches a
                                    ' transformer stored with that installation code.
                                    inst = IIf(IsDBNull(.Fields("INSTALACAO").Value), "0000", .Fields("INSTALACAO").Value)
                                    conta = IIf(IsDBNull(.Fields("CONTA").Value), "", .Fields("CONTA").Value)

                                    ' The "0" fallback is a string that Visual Basic converts to
                                    ' the Double 0 on assignment. A NULL coordinate is therefore
                                    ' written as 0 and takes part in the notable-point match as 0.
                                    nox = IIf(IsDBNull(.Fields("NOX").Value), "0", .Fields("NOX").Value)
                                    noy = IIf(IsDBNull(.Fields("NOY").Value), "0", .Fields("NOY").Value)
                                    noxpe = IIf(IsDBNull(.Fields("NOXPE").Value), "0", .Fields("NOXPE").Value)
                                    noype = IIf(IsDBNull(.Fields("NOYPE").Value), "0", .Fields("NOYPE").Value)

                                    numFases = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)
                                    classe = IIf(IsDBNull(.Fields("CLASSE").Value), "", .Fields("CLASSE").Value)
                                    grupo = IIf(IsDBNull(.Fields("GRUPO").Value), "", .Fields("GRUPO").Value)
                                    tipo = IIf(IsDBNull(.Fields("TIPO").Value), "", .Fields("TIPO").Value)

                                    xNOME = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)
                                    logradouro = IIf(IsDBNull(.Fields("LOGRADOURO").Value), "", .Fields("LOGRADOURO").Value)
                                    numero = IIf(IsDBNull(.Fields("NUMERO").Value), "", .Fields("NUMERO").Value)
                                    compl = IIf(IsDBNull(.Fields("COMPLEMENTO").Value), "", .Fields("COMPLEMENTO").Value)
                                    bairro = IIf(IsDBNull(.Fields("BAIRRO").Value), "", .Fields("BAIRRO").Value)
                                    ' A NULL connection date becomes the string "1900-01-01",
                                    ' converted to a DateTime on assignment. That date later fills
                                    ' both dt_cadastro and dt_conexao.
                                    datc = IIf(IsDBNull(.Fields("DATA_LIGACAO").Value), "1900-01-01", .Fields("DATA_LIGACAO").Value)
                                    tensao = IIf(IsDBNull(.Fields("TENSAO_FORNEC").Value), "", .Fields("TENSAO_FORNEC").Value)
                                    status = IIf(IsDBNull(.Fields("STATUS_LIG").Value), "", .Fields("STATUS_LIG").Value)

                                    ' NUMID is kept as text here and is only turned into a number
                                    ' at the IsNumeric test further down.
                                    nid_ant = IIf(IsDBNull(.Fields("NUMID").Value), "", .Fields("NUMID").Value)

                                    ' The transformer is matched by installation text. The feeder
                                    ' is then read from un_transformador_dlo by that transformer
                                    ' id, and when no transformer matched, that second query asks
                                    ' for id = 0.
                                    tID = GetValorCampoTabela("id", Integracao.BD_Falcon & ".`un_transformador`", "`instalacao` = '" & Set_String_MySql(inst, False) & "'", 0, True)
                                    aID = GetValorCampoTabela("id_alimentador", Integracao.BD_Falcon & ".`un_transformador_dlo`", "`id` = " & tID, 0, True)

                                    ' Each conversion lookup maps the source code held in
                                    ' codigo_sgd to id_falcon. A result of 0 or less is written as
                                    ' NULL in the insert. For class and subclass the fourth
                                    ' argument is 1 instead of 0.
                                    nID = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Set_String_MySql(numFases, False) & "'", 0, True)
                                    gtID = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_grupo_tensao`", "codigo_sgd = '" & Set_String_MySql(grupo, False) & "'", 0, True)
                                    tsID = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_tensao_uc`", "codigo_sgd = '" & Set_String_MySql(tensao, False) & "'", 0, True)
                                    clID = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_classe`", "codigo_sgd = '" & Set_String_MySql(classe, False) & "'", 1, True)
                                    clsID = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_classe_sub`", "codigo_sgd = '" & Set_String_MySql(tipo, False) & "'", 1, True)
                                    stID = GetValorCampoTabela("id_falcon", "`conversao_nss`.`situacao_un_consumidor`", "codigo_sgd = '" & Set_String_MySql(status, False) & "'", 0, True)

                                    ' The notable-point search uses the NOX/NOY pair (the f_
                                    ' coordinates), not the NOXPE/NOYPE pair.
                                    vnx = nox
                                    vny = noy
                                    ' Matching is tried first on the r_ coordinates, and only when
                                    ' that yields 0 on the v_ coordinates. Both tests are exact
                                    ' equality on the formatted Double values.
                                    pontoID = GetValorCampoTabela("id", "ponto_notavel", "r_nox = " & Set_Double_MySql(vnx) & " AND r_noy = " & Set_Double_MySql(vny), 0, True)
                                    If pontoID = 0 Then
                                        pontoID = GetValorCampoTabela("id", "ponto_notavel", "v_nox = " & Set_Double_MySql(vnx) & " AND V_noy = " & Set_Double_MySql(vny), 0, True)
                                    End If
                                    ' Reset on every row so a region found for an earlier consumer
                                    ' is never carried into a row without a notable point. When a
                                    ' point is found, the region lookup passes 1 as its fourth
                                    ' argument.
                                    reg = 0
                                    If pontoID > 0 Then
                                        reg = GetValorCampoTabela("id_regiao", "ponto_notavel", "id = " & pontoID, 1, True)
                                    End If

                                    ' The street is matched by its source code. When found, the
                                    ' same logradouro row is read four times, once for each of the
                                    ' UF, city, district and neighbourhood ids.
                                    logID = GetValorCampoTabela("id_falcon", "`conversao_nss`.`cep_logradouro`", "codigo_sgd = '" & Set_String_MySql(logradouro, False) & "'", 0, True)

                                    If logID > 0 Then
                                        ufID = GetValorCampoTabela("id_uf", Integracao.BD_Cep_Nss & ".`logradouro`", "`id` = " & logID, 0, True)
                                        cidadeID = GetValorCampoTabela("id_cidade", Integracao.BD_Cep_Nss & ".`logradouro`", "`id` = " & logID, 0, True)
                                        distritoID = GetValorCampoTabela("id_distrito", Integracao.BD_Cep_Nss & ".`logradouro`", "`id` = " & logID, 0, True)
                                        bairroID = GetValorCampoTabela("id_bairro", Integracao.BD_Cep_Nss & ".`logradouro`", "`id` = " & logID, 0, True)
                                    Else
                                        ' These ids are cleared explicitly so values from the
                                        ' previous row cannot leak into a consumer whose street
                                        ' was not found. They are then written as NULL.
                                        ufID = 0
                                        cidadeID = 0
                                        distritoID = 0
                                        bairroID = 0
                                    End If

                                    ' Only numeric NUMID text is kept. For example "1234" gives
                                    ' 1234, while "" or "12A" fail IsNumeric and give 0, which is
                                    ' written as id_antigo = 0.
                                    tnID = IIf(IsNumeric(nid_ant), nid_ant, 0)

                                    ' Reset per row so the check after the insert always fetches
                                    ' the id just generated instead of reusing the previous row's
                                    ' id.
                                    myID = 0

                                    sSQL = "INSERT INTO " & Integracao.BD_Falcon & ".`un_consumidor` SET"
                                    ' Writing 0 into the AUTO_INCREMENT id makes MySQL assign the
                                    ' next value, unless the server runs with
                                    ' NO_AUTO_VALUE_ON_ZERO.
                                    sSQL &= "  `id` = 0"
                                    sSQL &= ", `descricao` = '" & Set_String_MySql(xNOME, False) & "'"
                                    ' IIf yields either the Double or the string "NULL", and
                                    ' either is concatenated into the SQL. For example, nID = 3
                                    ' gives "`id_tipo_fase_conexao` = 3", while nID = 0 gives "=
                                    ' NULL".
                                    sSQL &= ", `id_tipo_fase_conexao` = " & IIf(nID > 0, nID, "NULL")
                                    sSQL &= ", `id_tipo_tensao` = " & IIf(tsID > 0, tsID, "NULL")
                                    sSQL &= ", `id_grupo_tensao` = " & IIf(gtID > 0, gtID, "NULL")
                                    sSQL &= ", `id_tipo_classe` = " & IIf(clID > 0, clID, "NULL")
                                    sSQL &= ", `id_tipo_classe_sub` = " & IIf(clsID > 0, clsID, "NULL")
                                    ' Tariff group, position and type are always 1 here, so the
                                    ' later UPDATEs for those three columns give every row the
                                    ' same abbreviation and description.
                                    sSQL &= ", `id_tipo_grupo_tarifario` = " & 1
                                    sSQL &= ", `id_situacao` = " & IIf(stID > 0, stID, "NULL")
                                    sSQL &= ", `id_posicao` = 1 "
                                    sSQL &= ", `id_tipo` = " & 1
                                    sSQL &= ", `zona` = '001'"
                                    ' The account is split into livro and conta. For example,
                                    ' "1234567" gives livro "12" and conta "004567", while "12"
                                    ' gives livro "12" and conta "0012", and an empty account
                                    ' gives livro "" and conta "00".
                                    sSQL &= ", `livro` = '" & Set_String_MySql(Strings.Left(conta, 2), False) & "'"
                                    sSQL &= ", `conta` = '00" & Set_String_MySql(Strings.Right(conta, 4), False) & "'"

                                    ' The e_ pair comes from NOXPE/NOYPE and the f_ pair from
                                    ' NOX/NOY.
                                    sSQL &= ", `e_nox` = " & Set_Double_MySql(noxpe)
                                    sSQL &= ", `e_noy` = " & Set_Double_MySql(noype)

                                    sSQL &= ", `f_nox` = " & Set_Double_MySql(nox)
                                    sSQL &= ", `f_noy` = " & Set_Double_MySql(noy)

                                    sSQL &= ", `padrao` = 0"
                                    sSQL &= ", `ativo` = 1"
                                    sSQL &= ", `dt_cadastro` = '" & Set_Date_MySql(datc, False) & "'"
                                    sSQL &= ", `dt_conexao` = '" & Set_Date_MySql(datc, False) & "'"
                                    sSQL &= ", `id_antigo` = " & tnID

                                    Adodb_Connection.Execute(sSQL)

                                    If myID = 0 Then
                                        ' The un_consumidor_dlo row below takes this id, so each
                                        ' consumer row and its dlo row share one key.
                                        myID = Get_Last_Insert_ID("`un_consumidor`", "")
                                    End If

                                    ' The fixed distributor, electrical set and substation values
                                    ' are combined with this row's lookups. Any looked-up id of 0
                                    ' or less is stored as NULL, while number and complement are
                                    ' stored as text even when empty.
                                    sSQL = "INSERT INTO " & Integracao.BD_Falcon & ".`un_consumidor_dlo` SET"
                                    sSQL &= "  `id` = " & myID
                                    sSQL &= ", `id_distribuidora` = " & distID
                                    sSQL &= ", `sg_distribuidora` = '" & Set_String_MySql(distSG, False) & "'"
                                    sSQL &= ", `ds_distribuidora` = '" & Set_String_MySql(distDS, False) & "'"
                                    sSQL &= ", `id_conjunto_eletrico` = " & ceID
                                    sSQL &= ", `sg_conjunto_eletrico` = '" & Set_String_MySql(ceSG, False) & "'"
                                    sSQL &= ", `ds_conjunto_eletrico` = '" & Set_String_MySql(ceDS, False) & "'"
                                    sSQL &= ", `id_subestacao` = " & subID
                                    sSQL &= ", `sg_subestacao` = '" & Set_String_MySql(subSG, False) & "'"
                                    sSQL &= ", `ds_subestacao` = '" & Set_String_MySql(subDS, False) & "'"
                                    sSQL &= ", `id_alimentador` = " & IIf(aID > 0, aID, "NULL")
                                    sSQL &= ", `id_un_transformador` = " & IIf(tID > 0, tID, "NULL")
                                    sSQL &= ", `id_regiao` = " & IIf(reg > 0, reg, "NULL")
                                    sSQL &= ", `id_ponto_notavel` = " & IIf(pontoID > 0, pontoID, "NULL")
                                    sSQL &= ", `id_uf` = " & IIf(ufID > 0, ufID, "NULL")
                                    sSQL &= ", `id_cidade` = " & IIf(cidadeID > 0, cidadeID, "NULL")
                                    sSQL &= ", `id_distrito` = " & IIf(distritoID > 0, distritoID, "NULL")
                                    sSQL &= ", `id_bairro` = " & IIf(bairroID > 0, bairroID, "NULL")
                                    sSQL &= ", `id_logradouro` = " & IIf(logID > 0, logID, "NULL")
                                    sSQL &= ", `numero_logradouro` = '" & Set_String_MySql(numero, False) & "'"
                                    sSQL &= ", `complemento_logradouro` = '" & Set_String_MySql(compl, False) & "'"

                                    Adodb_Connection.Execute(sSQL)

                                    ' MoveNext must run on every pass, or Do Until .EOF never
                                    ' ends.
                                    .MoveNext()
                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)
                                Loop

                                'SNR
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 17)

                                ' Each UPDATE joins the target to a lookup table on an id column
                                ' and copies its sigla and descricao. Rows whose id is NULL or has
                                ' no match are left as the insert wrote them. One statement per
                                ' lookup table fills every imported row at once, instead of one
                                ' query per row inside the loop.
                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` SET   `a`.`sg_tipo_fase_conexao` = `b`.`sigla`, `a`.`ds_tipo_fase_conexao` = `b`.`descricao` WHERE `a`.`id_tipo_fase_conexao` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' The voltage type copies the lookup's valor rather than its
                                ' sigla.
                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`tipo_tensao` `b` SET   `a`.`vl_tipo_tensao` = `b`.`valor`, `a`.`ds_tipo_tensao` = `b`.`descricao` WHERE `a`.`id_tipo_tensao` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`tipo_grupo_tensao` `b` SET   `a`.`sg_grupo_tensao` = `b`.`sigla`, `a`.`ds_grupo_tensao` = `b`.`descricao` WHERE `a`.`id_grupo_tensao` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`tipo_classe` `b` SET   `a`.`sg_tipo_classe` = `b`.`sigla`, `a`.`ds_tipo_classe` = `b`.`descricao` WHERE `a`.`id_tipo_classe` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`tipo_classe_sub` `b` SET   `a`.`sg_tipo_classe_sub` = `b`.`sigla`, `a`.`ds_tipo_classe_sub` = `b`.`descricao` WHERE `a`.`id_tipo_classe_sub` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`tipo_grupo_tarifario` `b` SET   `a`.`sg_tipo_grupo_tarifario` = `b`.`sigla`, `a`.`ds_tipo_grupo_tarifario` = `b`.`descricao` WHERE `a`.`id_tipo_grupo_tarifario` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`situacao_un_consumidor` `b` SET   `a`.`sg_situacao` = `b`.`sigla`, `a`.`ds_situacao` = `b`.`descricao` WHERE `a`.`id_situacao` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`posicao_un_consumidor` `b` SET   `a`.`sg_posicao` = `b`.`sigla`, `a`.`ds_posicao` = `b`.`descricao` WHERE `a`.`id_posicao` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor` `a`, " & Integracao.BD_Falcon & ".`tipo_un_consumidor` `b` SET   `a`.`sg_tipo` = `b`.`sigla`, `a`.`ds_tipo` = `b`.`descricao` WHERE `a`.`id_tipo` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' From here the updates fill un_consumidor_dlo, using the feeder,
                                ' transformer, notable-point and region ids stored by the second
                                ' insert.
                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Falcon & ".`alimentador` `b` SET   `a`.`sg_alimentador` = `b`.`sigla`, `a`.`ds_alimentador` = `b`.`descricao` WHERE `a`.`id_alimentador` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' The transformer's installation code goes into
                                ' in_un_transformador, next to its description.
                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Falcon & ".`un_transformador` `b` SET   `a`.`in_un_transformador` = `b`.`instalacao`, `a`.`ds_un_transformador` = `b`.`descricao` WHERE `a`.`id_un_transformador` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Falcon & ".`ponto_notavel` `b` SET   `a`.`sg_ponto_notavel` = `b`.`sigla`, `a`.`ds_ponto_notavel` = `b`.`descricao` WHERE `a`.`id_ponto_notavel` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Falcon & ".`regiao` `b` SET   `a`.`sg_regiao` = `b`.`sigla`, `a`.`ds_regiao` = `b`.`descricao` WHERE `a`.`id_regiao` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' UF, city, district, neighbourhood and street are looked up in
                                ' the Cep database. After UF, only descriptions are copied,
                                ' because these four statements set no sg_ column.
                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Cep_Nss & ".`uf` `b` SET   `a`.`sg_uf` = `b`.`sigla`, `a`.`ds_uf` = `b`.`descricao` WHERE `a`.`id_uf` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Cep_Nss & ".`cidade` `b` SET  `a`.`ds_cidade` = `b`.`descricao` WHERE `a`.`id_cidade` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Cep_Nss & ".`distrito` `b` SET  `a`.`ds_distrito` = `b`.`descricao` WHERE `a`.`id_distrito` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Cep_Nss & ".`bairro` `b` SET  `a`.`ds_bairro` = `b`.`descricao` WHERE `a`.`id_bairro` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dlo` `a`, " & Integracao.BD_Cep_Nss & ".`logradouro` `b` SET  `a`.`ds_logradouro` = `b`.`descricao` WHERE `a`.`id_logradouro` = `b`.`id` "
                                Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' The only COMMIT. Every row, the clearing of the three tables and
                                ' all updates become permanent together, and an exception anywhere
                                ' before this point goes to the Catch instead.
                                Adodb_Connection.Execute("COMMIT")
                            End If
                            ' Closed only when the recordset is open.
                            .Close()
                        End If

                    End With
                    orRs = Nothing
                    ' Shown whenever no exception occurs once the source was read, including when
                    ' it is empty.
                    MsgBox("OK")
                End If
            End If

        Catch ex As Exception
            ' Undoes the clearing of the three tables and the inserts and updates made since
            ' START TRANSACTION.
            Adodb_Connection.Execute("ROLLBACK")
            ' The exception is shown and not rethrown, so the caller continues normally after a
            ' failed import.
            MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            orRs = Nothing
            ' Runs on every exit path, including when the Oracle connection or query returned
            ' False. The MySQL connection is not closed here.
            Disconnect_Oracle()
        End Try
    End Sub
#End Region

End Class
