' Copies transformer equipment records from an Oracle source table into three MySQL tables that
' share one id per record: eq_transformador, eq_transformador_del and eq_transformador_dlo. Each
' source row is read into local variables, and its codes are translated into local ids through
' single-value lookups against the Falcon schema and the conversao_nss conversion tables. After
' all rows are inserted, seventeen joined UPDATEs copy sigla, descricao and valor columns from the
' reference tables into the new rows. The checkbox chk_Novas chooses between replacing every row
' and adding only unknown ones. All MySQL work runs on the shared Adodb_Connection inside one
' transaction, and two progress bars on the form report the row loop and the update phase.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "Relação de Tabelas - NSS"

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its output is the three target tables plus a message
    ''' box. Progress_Bars is called with (0, n) to start a bar sized n, and with (1, 0) to advance
    ''' it one step. If the Oracle connection or the query fails, the method shows nothing and goes
    ''' straight to Finally.
    ''' </summary>
    Private Sub Importar_Eq_Transformador_Indra()
        Dim mySQL As String = ""
        ' Query_Consult_Oracle fills this recordset. It is closed after the loop, and the
        ' reference is released in Finally.
        Dim myRecordSet As New ADODB.Recordset
        ' Recomputed for every row. In append mode it decides whether the row is written at all.
        Dim myInsert As Boolean = True

        ' Holds the id that the eq_transformador insert generates. The same number becomes the
        ' primary key of the matching _del and _dlo rows.
        Dim wId As Double = 0
        Dim wId_Un_Transformador As Double = 0

        ' These ids come from lookups that pass 0 as their fourth argument. Any value not above
        ' zero is treated as a missing link and written as NULL.
        Dim wId_Tipo_Ligacao As Double = 0
        Dim wId_Tipo_Ligacao_Interna As Double = 0
        Dim wId_Tipo_Nucleo As Double = 0
        Dim wId_Tipo_Ventilacao As Double = 0
        Dim wId_Tipo_Tap As Double = 0
        Dim wId_Classe_Tensao As Double = 0
        Dim wId_Situacao As Double = 0
        Dim wId_Posicao As Double = 0

        ' These ids come from the conversao_nss tables and are stored in the _del row.
        Dim wId_Potencia_Nominal As Double = 0
        Dim wId_Tensao_Primaria As Double = 0
        Dim wId_Tensao_Secundaria As Double = 0
        Dim wId_Fase_Primaria As Double = 0
        Dim wId_Fase_Secundaria As Double = 0

        ' The distribuidora id is fixed. Its sigla and descricao are read once, before any source
        ' row, and copied unchanged into every _dlo row.
        Dim wId_Distribuidora As Double = 44
        Dim wSg_Distribuidora As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon.ToString & ".`distribuidora`", "id = " & wId_Distribuidora, "", True)
        Dim wDs_Distribuidora As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon.ToString & ".`distribuidora`", "id = " & wId_Distribuidora, "", True)

        ' The conjunto_eletrico id is fixed at 1, and its sigla and descricao are also read once
        ' for all rows.
        Dim wId_Conjunto_Eletrico As Double = 1
        Dim wSg_Conjunto_Eletrico As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon.ToString & ".`conjunto_eletrico`", "id = " & wId_Conjunto_Eletrico, "", True)
        Dim wDs_Conjunto_Eletrico As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon.ToString & ".`conjunto_eletrico`", "id = " & wId_Conjunto_Eletrico, "", True)

        ' The two lookups below filter subestacao by wId_Conjunto_Eletrico. Because both variables
        ' hold 1, they read subestacao row 1. Changing either id alone changes which row is read.
        Dim wId_Subestacao As Double = 1
        Dim wSg_Subestacao As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon.ToString & ".`subestacao`", "id = " & wId_Conjunto_Eletrico, "", True)
        Dim wDs_Subestacao As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon.ToString & ".`subestacao`", "id = " & wId_Conjunto_Eletrico, "", True)

        ' Alimentador and proprietario are read per row from the un_transformador_dlo row of the
        ' matched unit. Fabricante is matched by sigla.
        Dim wId_Alimentador As Double = 0
        Dim wId_Proprietario As Double = 0
        Dim wId_Fabricante As Double = 0

        Dim wIn_Unid_Transformadora = ""
        Dim wNumero_Serie = ""
        Dim wDt_Fabricacao As Date
        Dim wDt_Compra As Date
        Dim wDt_Movimentcao As Date
        Dim wDt_Instalacao As Date
        Dim wDt_Inspencao As Date

        Dim wSituacao As Integer = 0

        ' Raw source values. Every field is reassigned at the start of each iteration, so no value
        ' carries over from the previous row.
        Dim wNome_Part = ""
        Dim wInstalacao = ""
        Dim wFabricante = ""
        Dim wSerie = ""
        Dim wModelo = ""
        Dim wKVAn As Double = 0
        Dim wTap = ""
        Dim wTen_Prim As Double = 0
        Dim wTen_Sec As Double = 0
        Dim wReatancia As Double = 0
        Dim wImpedancia As Double = 0
        Dim wDataFab As Date
        Dim wDataCompra As Date
        Dim wDataMov As Date
        Dim wDataInst As Date
        Dim wDataInspec As Date
        Dim wLigacao As Integer = 0
        Dim wSit As Integer = 0
        Dim wPosicao As Integer = 0
        Dim wClasseTensao As Double = 0
        Dim wFaseLigPrim = ""
        Dim wFaseLigSec = ""
        Dim wNumID As Double = 0
        Dim wResistencia As Double = 0
        Dim wLigacaoId As Double = 0
        Dim wNucleo_Id As Double = 0
        Dim wVentilacao_Id As Double = 0
        Dim wQt_Fases As Integer = 0

        Try

            ' Reads 28 columns from every row of EQTRANSFORMADOR_LT, in the schema named by the
            ' upper-cased Oracle user. There is no WHERE or ORDER BY, so rows arrive in whatever
            ' order Oracle returns them.
            mySQL = "SELECT " &
                        "NOME_PART, INSTALACAO, FABRICANTE, SERIE, MODELO, KVAN, TAP, TEN_PRIM, TEN_SEC, " &
                        "REATANCIA, IMPEDANCIA, DATAFAB, DATACOMPRA, DATAMOV, DATAINST, DATAINSPEC, LIGACAO, " &
                        "SITUACAO, POSICAO, CLASSETENSAO, FASELIGPRIM, FASELIGSEC, NUMID, RESISTENCIA, " &
                        "TRAFOS_LIGACAOID, TRAFOS_NUCLEOID, TRAFOS_VENTILACAOID, QTDFASES " &
                    " FROM " & Oracle_User_Name.ToUpper & ".EQTRANSFORMADOR_LT"

            ' When the connection fails, nothing is imported and no message is shown. Finally
            ' still calls Disconnect_Oracle.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(mySQL, myRecordSet, False, True) Then

                    With myRecordSet
                        ' A closed recordset skips all the work, yet the "OK" message below still
                        ' appears. With zero rows, nothing is deleted, no transaction starts and
                        ' the target tables stay as they were.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' Unchecked means replace all: every row is deleted. Checked keeps
                                ' the existing rows and only adds source rows whose NUMID is not
                                ' yet stored.
                                If Not chk_Novas.Checked Then

                                    ' ALTER TABLE commits implicitly, so the counter is reset
                                    ' before the transaction starts. It only goes back to 1 when
                                    ' the table already holds no rows.
                                    mySQL = "ALTER TABLE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` AUTO_INCREMENT = 1"
                                    ' A later ROLLBACK cannot undo this statement. It deletes no
                                    ' data by itself, so a failed run leaves only the counter
                                    ' change behind.
                                    Adodb_Connection.Execute(mySQL)

                                End If

                                ' Everything from here to COMMIT (the deletes, the inserts and the
                                ' 17 description updates) is kept or undone as one unit. Any
                                ' exception jumps to the ROLLBACK in the Catch.
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' The two child tables are emptied before eq_transformador. No
                                ' _del or _dlo row is therefore left holding an id whose parent
                                ' row is gone.
                                If Not chk_Novas.Checked Then

                                    'Apaga as tabelas cadastrais
                                    mySQL = "DELETE FROM " & Integracao.BD_Falcon.ToString & ".`eq_transformador_del`"
                                    Adodb_Connection.Execute(mySQL)

                                    mySQL = "DELETE FROM " & Integracao.BD_Falcon.ToString & ".`eq_transformador_dlo`"
                                    Adodb_Connection.Execute(mySQL)

                                    mySQL = "DELETE FROM " & Integracao.BD_Falcon.ToString & ".`eq_transformador`"
                                    Adodb_Connection.Execute(mySQL)

                                End If

                                ' The first bar is sized to the source row count. It advances once
                                ' per row, including rows skipped in append mode, so it always
                                ' ends full.
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                                Do While Not .EOF

                                    'Pegando as informações do SGD para as variáveis
                                    wNome_Part = IIf(IsDBNull(.Fields("NOME_PART").Value), "", .Fields("NOME_PART").Value)
                                    wInstalacao = IIf(IsDBNull(.Fields("INSTALACAO").Value), "", .Fields("INSTALACAO").Value)
                                    wFabricante = IIf(IsDBNull(.Fields("FABRICANTE").Value), "", .Fields("FABRICANTE").Value)
                                    wSerie = IIf(IsDBNull(.Fields("SERIE").Value), "", .Fields("SERIE").Value)
                                    wModelo = IIf(IsDBNull(.Fields("MODELO").Value), "", .Fields("MODELO").Value)
                                    wKVAn = IIf(IsDBNull(.Fields("KVAN").Value), "0", .Fields("KVAN").Value)   'Valor da Potencia Aparente
                                    wTap = IIf(IsDBNull(.Fields("TAP").Value), "", .Fields("TAP").Value)
                                    wTen_Prim = IIf(IsDBNull(.Fields("TEN_PRIM").Value), "0", .Fields("TEN_PRIM").Value)
                                    wTen_Sec = IIf(IsDBNull(.Fields("TEN_SEC").Value), "0", .Fields("TEN_SEC").Value)
                                    wReatancia = IIf(IsDBNull(.Fields("REATANCIA").Value), "0", .Fields("REATANCIA").Value)
                                    wImpedancia = IIf(IsDBNull(.Fields("IMPEDANCIA").Value), "0", .Fields("IMPEDANCIA").Value)
                                    ' A null date becomes 1900-01-01 rather than NULL. That date
                                    ' is then stored in the _dlo date columns, and for DATAINST
                                    ' also in dt_cadastro.
                                    wDataFab = IIf(IsDBNull(.Fields("DATAFAB").Value), "1900-01-01", .Fields("DATAFAB").Value)
                                    wDataCompra = IIf(IsDBNull(.Fields("DATACOMPRA").Value), "1900-01-01", .Fields("DATACOMPRA").Value)
                                    wDataMov = IIf(IsDBNull(.Fields("DATAMOV").Value), "1900-01-01", .Fields("DATAMOV").Value)
                                    wDataInst = IIf(IsDBNull(.Fields("DATAINST").Value), "1900-01-01", .Fields("DATAINST").Value)
                                    wDataInspec = IIf(IsDBNull(.Fields("DATAINSPEC").Value), "1900-01-01", .Fields("DATAINSPEC").Value)
                                    wLigacao = IIf(IsDBNull(.Fields("LIGACAO").Value), "0", .Fields("LIGACAO").Value)
                                    wSit = IIf(IsDBNull(.Fields("SITUACAO").Value), "0", .Fields("SITUACAO").Value)
                                    wPosicao = IIf(IsDBNull(.Fields("POSICAO").Value), "0", .Fields("POSICAO").Value)
                                    wClasseTensao = IIf(IsDBNull(.Fields("CLASSETENSAO").Value), "0", .Fields("CLASSETENSAO").Value)
                                    wFaseLigPrim = IIf(IsDBNull(.Fields("FASELIGPRIM").Value), "", .Fields("FASELIGPRIM").Value)
                                    wFaseLigSec = IIf(IsDBNull(.Fields("FASELIGSEC").Value), "", .Fields("FASELIGSEC").Value)
                                    ' NUMID is stored as id_antigo. In append mode it is the only
                                    ' key used to recognise a row already imported. A null NUMID
                                    ' becomes 0.
                                    wNumID = IIf(IsDBNull(.Fields("NUMID").Value), "0", .Fields("NUMID").Value)
                                    wResistencia = IIf(IsDBNull(.Fields("RESISTENCIA").Value), "0", .Fields("RESISTENCIA").Value)
                                    wLigacaoId = IIf(IsDBNull(.Fields("TRAFOS_LIGACAOID").Value), "0", .Fields("TRAFOS_LIGACAOID").Value)
                                    wNucleo_Id = IIf(IsDBNull(.Fields("TRAFOS_NUCLEOID").Value), "0", .Fields("TRAFOS_NUCLEOID").Value)
                                    wVentilacao_Id = IIf(IsDBNull(.Fields("TRAFOS_VENTILACAOID").Value), "0", .Fields("TRAFOS_VENTILACAOID").Value)
                                    wQt_Fases = IIf(IsDBNull(.Fields("QTDFASES").Value), "0", .Fields("QTDFASES").Value)

                                    'Checando os relacionamentos de tabelas - Falcon
                                    wId_Un_Transformador = GetValorCampoTabela("id", Integracao.BD_Falcon.ToString & ".`un_transformador`", "instalacao = '" & Set_String_MySql(wInstalacao, False) & "'", 0, True)
                                    ' These codes are compared as quoted text. For example, an
                                    ' Integer wLigacao of 3 produces the filter codigo_sgd = '3',
                                    ' and the matching id_falcon becomes the local tipo_ligacao
                                    ' id.
                                    wId_Tipo_Ligacao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_ligacao_transformador`", "codigo_sgd = '" & wLigacao & "'", 0, True)
                                    wId_Tipo_Ligacao_Interna = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_ligacao_interna_transformador`", "codigo_sgd = '" & wLigacaoId & "'", 0, True)
                                    wId_Tipo_Nucleo = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_ligacao_nucleo`", "codigo_sgd = '" & wNucleo_Id & "'", 0, True)
                                    wId_Tipo_Ventilacao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_ligacao_ventilacao`", "codigo_sgd = '" & wVentilacao_Id & "'", 0, True)
                                    ' The TAP text is matched against sigla. An empty TAP only
                                    ' finds a tipo_tap row whose sigla is empty.
                                    wId_Tipo_Tap = GetValorCampoTabela("id", Integracao.BD_Falcon.ToString & ".`tipo_tap`", "sigla = '" & Set_String_MySql(wTap, False) & "'", 0, True)
                                    ' The source class is multiplied by 1000 before matching. For
                                    ' example, 13.8 becomes 13800. Adding 0 to valor makes MySQL
                                    ' compare the column as a number, so stored text such as
                                    ' '13800' or '13800.0' both match.
                                    wId_Classe_Tensao = GetValorCampoTabela("id", Integracao.BD_Falcon.ToString & ".`tipo_classe_tensao`", "valor+0 = " & Set_Double_MySql(wClasseTensao * 1000) & "", 0, True)
                                    wId_Situacao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`situacao_eq_transformador`", "codigo_sgd = '" & wSit & "'", 0, True)
                                    wId_Posicao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`posicao_eq_transformador`", "codigo_sgd = '" & wPosicao & "'", 0, True)
                                    ' Uses the same numeric coercion as above. A KVAN of 75
                                    ' matches codigo_sgd '75' as well as '75.00'.
                                    wId_Potencia_Nominal = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_potencia_aparente`", "codigo_sgd+0 = " & Set_Double_MySql(wKVAn) & "", 0, True)
                                    ' Primary and secondary voltage are both translated through
                                    ' the same tipo_tensao conversion table, each with its own
                                    ' source value.
                                    wId_Tensao_Primaria = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_tensao`", "codigo_sgd+0 = " & Set_Double_MySql(wTen_Prim) & "", 0, True)
                                    wId_Tensao_Secundaria = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_tensao`", "codigo_sgd+0 = " & Set_Double_MySql(wTen_Sec) & "", 0, True)
                                    ' Phase connection codes are matched as escaped text, once for
                                    ' the primary side and once for the secondary side.
                                    wId_Fase_Primaria = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Set_String_MySql(wFaseLigPrim, False) & "'", 0, True)
                                    wId_Fase_Secundaria = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Set_String_MySql(wFaseLigSec, False) & "'", 0, True)

                                    wId_Fabricante = GetValorCampoTabela("id", Integracao.BD_Falcon.ToString & ".`fabricante`", "sigla = '" & Set_String_MySql(wFabricante, False) & "'", 0, True)

                                    ' Both values come from the un_transformador_dlo row whose id
                                    ' is the matched unit. When no unit matched, the filter
                                    ' becomes id = 0.
                                    wId_Alimentador = GetValorCampoTabela("id_alimentador", Integracao.BD_Falcon.ToString & ".`un_transformador_dlo`", "id = " & wId_Un_Transformador & "", 0, True)
                                    wId_Proprietario = GetValorCampoTabela("id_proprietario", Integracao.BD_Falcon.ToString & ".`un_transformador_dlo`", "id = " & wId_Un_Transformador & "", 0, True)

                                    If chk_Novas.Checked Then
                                        ' Skips any source row whose NUMID already appears as
                                        ' id_antigo. For example, a second row with NUMID 500 is
                                        ' not inserted if a stored row has id_antigo 500. Every
                                        ' null-NUMID row is checked as id_antigo 0.
                                        myInsert = Not VerificaRegistroTabela("id", Integracao.BD_Falcon.ToString & ".`eq_transformador`", "`id_antigo` = " & wNumID)
                                    Else
                                        ' In replace mode the tables were emptied above, so every
                                        ' source row is inserted, including repeated NUMIDs.
                                        myInsert = True
                                    End If

                                    If myInsert Then

                                        ' Reset for each row so that the test below fetches the id
                                        ' of this row's insert, not the previous one.
                                        wId = 0

                                        'Inserindo na tabela eq_Transformador
                                        mySQL = "INSERT INTO " & Integracao.BD_Falcon.ToString & ".`eq_transformador` SET"
                                        ' MySQL treats 0 in an AUTO_INCREMENT column as a request
                                        ' for the next value, unless the NO_AUTO_VALUE_ON_ZERO SQL
                                        ' mode is active.
                                        mySQL = mySQL & "  `id` = 0"
                                        mySQL = mySQL & ", `descricao` = '" & Set_String_MySql(wNome_Part, False) & "'"
                                        ' Writes NULL instead of 0 when a lookup found nothing, so
                                        ' an unmatched code leaves the link empty rather than
                                        ' pointing at id 0.
                                        mySQL = mySQL & ", `id_un_transformador` = " & IIf(wId_Un_Transformador > 0, wId_Un_Transformador, "NULL")
                                        mySQL = mySQL & ", `id_tipo_ligacao` = " & IIf(wId_Tipo_Ligacao > 0, wId_Tipo_Ligacao, "NULL")
                                        mySQL = mySQL & ", `id_tipo_ligacao_interna` = " & IIf(wId_Tipo_Ligacao_Interna > 0, wId_Tipo_Ligacao_Interna, "NULL")
                                        mySQL = mySQL & ", `id_tipo_nucleo` = " & IIf(wId_Tipo_Nucleo > 0, wId_Tipo_Nucleo, "NULL")
                                        mySQL = mySQL & ", `id_tipo_ventilacao` = " & IIf(wId_Tipo_Ventilacao > 0, wId_Tipo_Ventilacao, "NULL")
                                        mySQL = mySQL & ", `id_tipo_tap` = " & IIf(wId_Tipo_Tap > 0, wId_Tipo_Tap, "NULL")
                                        mySQL = mySQL & ", `id_classe_tensao` = " & IIf(wId_Classe_Tensao > 0, wId_Classe_Tensao, "NULL")
                                        mySQL = mySQL & ", `id_situacao` = " & IIf(wId_Situacao > 0, wId_Situacao, "NULL")
                                        mySQL = mySQL & ", `id_posicao` = " & IIf(wId_Posicao > 0, wId_Posicao, "NULL")
                                        ' Every imported row gets the fixed flags padrao = 0 and
                                        ' ativo = 1.
                                        mySQL = mySQL & ", `padrao` = 0"
                                        mySQL = mySQL & ", `ativo` = 1"
                                        ' The registration date is taken from the installation
                                        ' date. A null DATAINST therefore gives 1900-01-01 here as
                                        ' well.
                                        mySQL = mySQL & ", `dt_cadastro` = '" & Set_Date_MySql(wDataInst, False) & "'"
                                        ' id_antigo is the key that append mode checks in later
                                        ' runs. If it is not stored, those runs cannot recognise
                                        ' the row.
                                        mySQL = mySQL & ", `id_antigo` = " & wNumID
                                        Adodb_Connection.Execute(mySQL)

                                        If wId = 0 Then
                                            ' The returned id is used as the primary key of both
                                            ' child rows below, linking the three rows one to one.
                                            wId = Get_Last_Insert_ID("`un_transformador`", "")
                                        End If

                                        'Inserindo na tabela eq_Transformador_del
                                        mySQL = "INSERT INTO " & Integracao.BD_Falcon.ToString & ".`eq_transformador_del` SET"
                                        ' The child row takes its id from the parent instead of
                                        ' generating one, so the three tables share the same key.
                                        mySQL = mySQL & "  `id` = " & wId
                                        mySQL = mySQL & ", `id_potencia_nominal` = " & IIf(wId_Potencia_Nominal > 0, wId_Potencia_Nominal, "NULL")
                                        mySQL = mySQL & ", `id_tensao_primaria` = " & IIf(wId_Tensao_Primaria > 0, wId_Tensao_Primaria, "NULL")
                                        mySQL = mySQL & ", `id_tensao_secundaria` = " & IIf(wId_Tensao_Secundaria > 0, wId_Tensao_Secundaria, "NULL")
                                        ' The tertiary voltage and phase columns are always NULL,
                                        ' because the source query reads no tertiary data.
                                        mySQL = mySQL & ", `id_tensao_terciaria` = NULL"
                                        mySQL = mySQL & ", `id_fase_primaria` = " & IIf(wId_Fase_Primaria > 0, wId_Fase_Primaria, "NULL")
                                        mySQL = mySQL & ", `id_fase_secundaria` = " & IIf(wId_Fase_Secundaria > 0, wId_Fase_Secundaria, "NULL")
                                        mySQL = mySQL & ", `id_fase_terciaria` = NULL"
                                        mySQL = mySQL & ", `qt_fases` = " & wQt_Fases
                                        ' vl_r takes the resistance. All three reactance columns
                                        ' (xhl, xht, xlt) receive the same REATANCIA value.
                                        mySQL = mySQL & ", `vl_r` = " & Set_Double_MySql(wResistencia)
                                        mySQL = mySQL & ", `vl_xhl` = " & Set_Double_MySql(wReatancia)
                                        mySQL = mySQL & ", `vl_xht` = " & Set_Double_MySql(wReatancia)
                                        mySQL = mySQL & ", `vl_xlt` = " & Set_Double_MySql(wReatancia)
                                        mySQL = mySQL & ", `vl_impedancia` = " & Set_Double_MySql(wImpedancia)
                                        Adodb_Connection.Execute(mySQL)

                                        'Inserindo na tabela eq_Transformador_dlo
                                        mySQL = "INSERT INTO " & Integracao.BD_Falcon.ToString & ".`eq_transformador_dlo` SET"
                                        ' Distribuidora, conjunto and subestacao are the fixed
                                        ' values read before the loop. They are identical for
                                        ' every imported row.
                                        mySQL = mySQL & "  `id` = " & wId
                                        mySQL = mySQL & ", `id_distribuidora` = " & wId_Distribuidora
                                        mySQL = mySQL & ", `sg_distribuidora` = '" & Set_String_MySql(wSg_Distribuidora, False) & "'"
                                        mySQL = mySQL & ", `ds_distribuidora` = '" & Set_String_MySql(wDs_Distribuidora, False) & "'"
                                        mySQL = mySQL & ", `id_conjunto_eletrico` = " & wId_Conjunto_Eletrico
                                        mySQL = mySQL & ", `sg_conjunto_eletrico` = '" & Set_String_MySql(wSg_Conjunto_Eletrico, False) & "'"
                                        mySQL = mySQL & ", `ds_conjunto_eletrico` = '" & Set_String_MySql(wDs_Conjunto_Eletrico, False) & "'"
                                        mySQL = mySQL & ", `id_subestacao` = " & wId_Subestacao
                                        mySQL = mySQL & ", `sg_subestacao` = '" & Set_String_MySql(wSg_Subestacao, False) & "'"
                                        mySQL = mySQL & ", `ds_subestacao` = '" & Set_String_MySql(wDs_Subestacao, False) & "'"
                                        ' Alimentador and proprietario come from the matched unit,
                                        ' and fabricante from the sigla lookup. Each is NULL when
                                        ' its lookup returned nothing above zero.
                                        mySQL = mySQL & ", `id_alimentador` = " & IIf(wId_Alimentador > 0, wId_Alimentador, "NULL")
                                        mySQL = mySQL & ", `id_proprietario` = " & IIf(wId_Proprietario > 0, wId_Proprietario, "NULL")
                                        mySQL = mySQL & ", `id_fabricante` = " & IIf(wId_Fabricante > 0, wId_Fabricante, "NULL")
                                        mySQL = mySQL & ", `modelo` = '" & Set_String_MySql(wModelo, False) & "'"
                                        mySQL = mySQL & ", `numero_serie` = '" & Set_String_MySql(wSerie, False) & "'"
                                        ' Each date is formatted by Set_Date_MySql. A null source
                                        ' date arrives here already as 1900-01-01.
                                        mySQL = mySQL & ", `dt_fabricacao` = '" & Set_Date_MySql(wDataFab, False) & "'"
                                        mySQL = mySQL & ", `dt_compra` = '" & Set_Date_MySql(wDataCompra, False) & "'"
                                        mySQL = mySQL & ", `dt_instalacao` = '" & Set_Date_MySql(wDataInst, False) & "'"
                                        mySQL = mySQL & ", `dt_movimentacao` = '" & Set_Date_MySql(wDataMov, False) & "'"
                                        mySQL = mySQL & ", `dt_inspencao` = '" & Set_Date_MySql(wDataInspec, False) & "'"
                                        ' codbnc is always 0 for imported rows.
                                        mySQL = mySQL & ", `codbnc` = 0"
                                        Adodb_Connection.Execute(mySQL)

                                    End If

                                    ' Moves to the next row before advancing the bar, so the bar
                                    ' counts each processed row once.
                                    .MoveNext()
                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)
                                Loop

                                ' Sized 17 to match the seventeen joined UPDATEs below, each of
                                ' which is followed by exactly one step.
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 17)

                                'Atualzando Rel.: Eq. Transformador x Un. Transformador
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`un_transformador` `b` SET "
                                mySQL = mySQL & "  `a`.`in_un_transformador` = `b`.`instalacao`, `a`.`ds_un_transformador` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_un_transformador` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_ligacao_transformador
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_ligacao_transformador` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_tipo_ligacao` = `b`.`sigla`, `a`.`ds_tipo_ligacao` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_tipo_ligacao` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_ligacao_interna_transformador
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_ligacao_interna_transformador` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_tipo_ligacao_interna` = `b`.`sigla`, `a`.`ds_tipo_ligacao_interna` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_tipo_ligacao_interna` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_nucleo_transformador
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_ligacao_nucleo` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_tipo_nucleo` = `b`.`sigla`, `a`.`ds_tipo_nucleo` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_tipo_nucleo` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_ventilacao
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_ligacao_ventilacao` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_tipo_ventilacao` = `b`.`sigla`, `a`.`ds_tipo_ventilacao` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_tipo_ventilacao` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_tap
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_tap` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_tipo_tap` = `b`.`sigla`, `a`.`ds_tipo_tap` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_tipo_tap` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_classe_tensao
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_classe_tensao` `b` SET "
                                mySQL = mySQL & "  `a`.`vl_classe_tensao` = `b`.`valor`, `a`.`ds_classe_tensao` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_classe_tensao` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x situacao_eq_transformador
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`situacao_eq_transformador` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_situacao` = `b`.`sigla`, `a`.`ds_situacao` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_situacao` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x posicao_eq_transformador
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`posicao_eq_transformador` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_posicao` = `b`.`sigla`, `a`.`ds_posicao` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_posicao` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_potencia_aparente
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_del` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_potencia_aparente` `b` SET "
                                mySQL = mySQL & "  `a`.`vl_potencia_nominal` = `b`.`valor`, `a`.`ds_potencia_nominal` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_potencia_nominal` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_tensao
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_del` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_tensao` `b` SET "
                                mySQL = mySQL & "  `a`.`vl_tensao_primaria` = `b`.`valor`, `a`.`ds_tensao_primaria` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_tensao_primaria` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_tensao
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_del` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_tensao` `b` SET "
                                mySQL = mySQL & "  `a`.`vl_tensao_secundaria` = `b`.`valor`, `a`.`ds_tensao_secundaria` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_tensao_secundaria` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_fase_conexao
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_del` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_fase_conexao` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_fase_primaria` = `b`.`sigla`, `a`.`ds_fase_primaria` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_fase_primaria` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x tipo_fase_conexao
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_del` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`tipo_fase_conexao` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_fase_secundaria` = `b`.`sigla`, `a`.`ds_fase_secundaria` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_fase_secundaria` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x Alimentador
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_dlo` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`alimentador` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_alimentador` = `b`.`sigla`, `a`.`ds_alimentador` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_alimentador` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x proprietario
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_dlo` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`proprietario` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_proprietario` = `b`.`sigla`, `a`.`ds_proprietario` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_proprietario` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Atualzando Rel.: Eq. Transformador x fabricante
                                mySQL = "UPDATE " & Integracao.BD_Falcon.ToString & ".`eq_transformador_dlo` `a`, "
                                mySQL = mySQL & Integracao.BD_Falcon.ToString & ".`fabricante` `b` SET "
                                mySQL = mySQL & "  `a`.`sg_fabricante` = `b`.`sigla`, `a`.`ds_fabricante` = `b`.`descricao`"
                                mySQL = mySQL & " WHERE `a`.`id_fabricante` = `b`.`id` "
                                Adodb_Connection.Execute(mySQL)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Confirmando as alterações
                                Adodb_Connection.Execute("COMMIT")

                            End If

                            ' Closed only when the recordset was open. The reference itself is
                            ' released in Finally.
                            .Close()

                        End If
                    End With
                    ' Shown whenever the Oracle query succeeded, including runs that read zero
                    ' rows and made no changes.
                    MsgBox("OK")
                End If

            End If


        Catch ex As Exception

            ' Also runs when the failure happened before START TRANSACTION, for example in the
            ' Oracle query or the ALTER TABLE. With no open transaction, MySQL treats ROLLBACK as
            ' having nothing to undo.
            Adodb_Connection.Execute("ROLLBACK")

            ' Only the exception message is shown. The progress bars keep whatever position they
            ' had reached.
            MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myRecordSet = Nothing
            ' The Oracle session is closed on every exit path. The MySQL connection in
            ' Adodb_Connection is left open.
            Disconnect_Oracle()
        End Try

    End Sub

#End Region

End Class
