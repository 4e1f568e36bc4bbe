' Copies the medium-voltage network segments from the Oracle table REDEPRIMARIA_LT into the MySQL
' table segmento_media_tensao. Each source code is turned into a local id through the mapping
' tables of the conversao_nss schema. Importar_Segmento_Media_Tensao reads every Oracle row into
' an ADODB recordset and builds one INSERT per row. It then runs eight multi-table UPDATEs that
' copy sigla and descricao from lookup tables into the sg_ and ds_ columns. The optional DELETE,
' the inserts and the UPDATEs share one MySQL transaction, opened with START TRANSACTION and ended
' by COMMIT, or by the ROLLBACK in the Catch.
Imports Falcon_Sup

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no parameters and returns nothing. All input comes from the Oracle settings in
    ''' Clas_Oracle, the MySQL database named by Clas_Main.Integracao.BD_Falcon and the state of
    ''' chk_Novas. If connecting or querying reports False, the method ends without any message, and
    ''' the Finally block still disconnects Oracle.
    ''' </summary>
    Private Sub Importar_Segmento_Media_Tensao()

        Dim sSQL As String = ""
        Dim rsOracle As New ADODB.Recordset
        Dim bNovo As Boolean = True

        Dim Id_Segmento_Media_Tensao As Double = 0

        Dim Sigla_Segmento_Media_Tensao As String = ""
        Dim Descricao_Segmento_Media_Tensao As String = ""

        ' The distributor, electrical set and substation are fixed ids. Their sigla and descricao
        ' are read once here, before the loop, so every inserted row gets these same six text
        ' values.
        Dim Id_Distribuidora As Double = 44
        Dim Sigla_Distribuidora As String = Clas_Main.GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & ".`distribuidora`", "id = " & Id_Distribuidora, "", True)
        Dim Descricao_Distribuidora As String = Clas_Main.GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & ".`distribuidora`", "id = " & Id_Distribuidora, "", True)

        Dim Id_Conjunto_Eletrico As Double = 1
        Dim Sigla_Conjunto_Eletrico As String = Clas_Main.GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & Id_Conjunto_Eletrico, "", True)
        Dim Descricao_Conjunto_Eletrico As String = Clas_Main.GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & Id_Conjunto_Eletrico, "", True)

        Dim Id_Subestacao As Double = 1
        Dim Sigla_Subestacao As String = Clas_Main.GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & ".`subestacao`", "id = " & Id_Subestacao, "", True)
        Dim Descricao_Subestacao As String = Clas_Main.GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & ".`subestacao`", "id = " & Id_Subestacao, "", True)

        ' These per-row variables are all reassigned on each pass of the loop. No value from one
        ' source row carries over into the next row's INSERT.
        Dim Id_Alimentador As Double = 0
        Dim Id_Proprietario As Double = 0
        Dim Id_Regiao As Double = 0

        Dim Id_Segmento As Double = 0
        Dim Id_Tipo_Natureza As Double = 0
        Dim Id_Tipo_Trecho As Double = 0

        Dim Id_Tipo_Jumper As Double = 0
        Dim Id_tipo_Fase_Conexao As Double = 0
        Dim QT_Fios As Integer = 0

        Dim QT_Fases As Integer = 0
        Dim VL_Comprimento As Double = 0
        Dim SNoX As Double = 0

        Dim SNoY As Double = 0
        Dim FNoX As Double = 0
        Dim FNoY As Double = 0

        ' Raw codes, coordinates and measurements read straight from the Oracle fields. The Id_,
        ' QT_ and VL_ variables above are derived from them.
        Dim Codigo_SGD_Alimentador As String = ""
        Dim Codigo_SGD_Trecho As String = ""
        Dim Codigo_SGD_Natureza As String = ""
        Dim Codigo_SGD_Jumper As String = ""
        Dim Codigo_SGD_Fases As String = ""

        Dim NoX As Double = 0
        Dim NoY As Double = 0
        Dim FX As Double = 0
        Dim FY As Double = 0

        Dim TPSegto As String = ""
        Dim Estrutura As String = ""
        Dim Formacao As String = ""
        Dim Bit_Fas As String = ""

        Dim Mat_Fas As String = ""
        Dim Iso_Fas As String = ""
        Dim Bit_Neu As String = ""
        Dim Mat_Neu As String = ""

        Dim Iso_Neu As String = ""
        Dim QTDFases As Integer = 0
        Dim Comprim As Double = 0
        Dim Prop As String = ""

        Dim ID_Shape As Double = 0
        Dim NumId As String = ""

        Try
            ' The table is qualified with the Oracle user name in upper case, so it is read from
            ' that user's schema. The column list fixes the field names that the loop reads with
            ' .Fields.
            sSQL = "SELECT ALIMENTADOR, TRECHO, NATUREZA, JUMPER, FASES, NOX, NOY, FONTEX, FONTEY, TIPO_SEGTO, ESTRUTURA, FORMACAO, BIT_FAS, MAT_FAS, ISO_FAS, BIT_NEU, MAT_NEU, ISO_NEU, QTDFASES, COMPRIMENTO, PROPRIETARIO, NUMID FROM " & Clas_Oracle.Oracle_User_Name.ToUpper & ".REDEPRIMARIA_LT"

            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then
                If Clas_Oracle.Query_Consult_Oracle(sSQL, rsOracle, False, True) = True Then
                    With rsOracle
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' With no rows, nothing is deleted or inserted, START TRANSACTION and
                            ' COMMIT are never sent, and only the recordset is closed.
                            If .RecordCount > 0 Then

                                ' Unchecked chk_Novas means a full reload: the table is emptied
                                ' and every source row is inserted. Checked means existing rows
                                ' stay and only rows whose id_antigo is not yet present are added.
                                If chk_Novas.Checked = False Then
                                    ' The AUTO_INCREMENT reset runs before START TRANSACTION,
                                    ' because in MySQL ALTER TABLE commits implicitly. The table
                                    ' still holds its rows here, so the counter goes back to 1
                                    ' only when the table is already empty.
                                    sSQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` AUTO_INCREMENT = 1"
                                    Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                End If

                                ' Called once per run, before the progress bar is set up and
                                ' before START TRANSACTION, in both chk_Novas modes.
                                Backup_Restaure_Segmento_Condutor()

                                ' The first bar is sized to the source row count. It is advanced
                                ' by one after each row, whether or not that row was inserted.
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                ' The delete runs inside the transaction, so the ROLLBACK in
                                ' the Catch brings the rows back.
                                If chk_Novas.Checked = False Then
                                    sSQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao`"
                                    Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                End If

                                ' One pass per Oracle row. The .MoveNext at the end of the body is
                                ' what moves the recordset toward EOF.
                                While .EOF = False
                                    ' A NULL feeder code becomes "000", so it is still searched in
                                    ' conversao_nss.alimentador like any other code. The other
                                    ' NULL text fields become "".
                                    Codigo_SGD_Alimentador = IIf(IsDBNull(.Fields("ALIMENTADOR").Value) = True, "000", .Fields("ALIMENTADOR").Value)
                                    Codigo_SGD_Trecho = IIf(IsDBNull(.Fields("TRECHO").Value) = True, "", .Fields("TRECHO").Value)
                                    Codigo_SGD_Natureza = IIf(IsDBNull(.Fields("NATUREZA").Value) = True, "", .Fields("NATUREZA").Value)
                                    Codigo_SGD_Jumper = IIf(IsDBNull(.Fields("JUMPER").Value) = True, "", .Fields("JUMPER").Value)
                                    Codigo_SGD_Fases = IIf(IsDBNull(.Fields("FASES").Value) = True, "", .Fields("FASES").Value)

                                    ' IIf evaluates both branches and returns Object. The string
                                    ' "0" given for a NULL field is converted to the Double target
                                    ' on assignment, so a NULL coordinate becomes 0.
                                    NoX = IIf(IsDBNull(.Fields("NOX").Value) = True, "0", .Fields("NOX").Value)
                                    NoY = IIf(IsDBNull(.Fields("NOY").Value) = True, "0", .Fields("NOY").Value)
                                    FX = IIf(IsDBNull(.Fields("FONTEX").Value) = True, "0", .Fields("FONTEX").Value)
                                    FY = IIf(IsDBNull(.Fields("FONTEY").Value) = True, "0", .Fields("FONTEY").Value)

                                    TPSegto = IIf(IsDBNull(.Fields("TIPO_SEGTO").Value) = True, "", .Fields("TIPO_SEGTO").Value)
                                    Estrutura = IIf(IsDBNull(.Fields("ESTRUTURA").Value) = True, "", .Fields("ESTRUTURA").Value)
                                    Formacao = IIf(IsDBNull(.Fields("FORMACAO").Value) = True, "", .Fields("FORMACAO").Value)
                                    Bit_Fas = IIf(IsDBNull(.Fields("BIT_FAS").Value) = True, "", .Fields("BIT_FAS").Value)

                                    Mat_Fas = IIf(IsDBNull(.Fields("MAT_FAS").Value) = True, "", .Fields("MAT_FAS").Value)
                                    Iso_Fas = IIf(IsDBNull(.Fields("ISO_FAS").Value) = True, "", .Fields("ISO_FAS").Value)
                                    Bit_Neu = IIf(IsDBNull(.Fields("BIT_NEU").Value) = True, "", .Fields("BIT_NEU").Value)
                                    Mat_Neu = IIf(IsDBNull(.Fields("MAT_NEU").Value) = True, "", .Fields("MAT_NEU").Value)

                                    Iso_Neu = IIf(IsDBNull(.Fields("ISO_NEU").Value) = True, "", .Fields("ISO_NEU").Value)
                                    ' The same NULL handling applies to the count and the length:
                                    ' a NULL QTDFASES gives 0 and a NULL COMPRIMENTO gives 0.
                                    QTDFases = IIf(IsDBNull(.Fields("QTDFASES").Value) = True, "0", .Fields("QTDFASES").Value)
                                    Comprim = IIf(IsDBNull(.Fields("COMPRIMENTO").Value) = True, "0", .Fields("COMPRIMENTO").Value)
                                    Prop = IIf(IsDBNull(.Fields("PROPRIETARIO").Value) = True, "", .Fields("PROPRIETARIO").Value)
                                    ' NUMID is kept as text here so that it can be tested with
                                    ' IsNumeric before it becomes id_antigo.
                                    NumId = IIf(IsDBNull(.Fields("NUMID").Value) = True, "", .Fields("NUMID").Value)

                                    '=== Id alimentador =================================================================
                                    Id_Alimentador = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`alimentador`", "codigo_sgd = '" & Replace(Codigo_SGD_Alimentador, "'", "''") & "'", 1, True)

                                    '=== Segmento =======================================================================
                                    Id_Tipo_Trecho = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_trecho_segmento`", "codigo_sgd = '" & Replace(Codigo_SGD_Trecho, "'", "''") & "'", 1, True)

                                    '=== Natureza segmento ==============================================================
                                    Id_Tipo_Natureza = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_natureza_segmento`", "codigo_sgd = '" & Replace(Codigo_SGD_Natureza, "'", "''") & "'", 1, True)

                                    '=== Jumper =========================================================================
                                    Id_Tipo_Jumper = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_jumper_segmento`", "codigo_sgd = '" & Replace(Codigo_SGD_Jumper, "'", "''") & "'", 1, True)

                                    '=== Fases =========================================================================
                                    Id_tipo_Fase_Conexao = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Replace(Codigo_SGD_Fases, "'", "''") & "'", 0, True)


                                    '=== Pontas do segmento ============================================================
                                    SNoX = NoX
                                    ' The start point (s_ columns) comes from NOX/NOY and the end
                                    ' point (f_ columns) from FONTEX/FONTEY.
                                    SNoY = NoY
                                    FNoX = FX
                                    FNoY = FY

                                    '=== QT Fases ======================================================================
                                    QT_Fases = QTDFases

                                    '=== QT Fios =======================================================================
                                    QT_Fios = Codigo_SGD_Fases.Trim.Length

                                    '=== Comprimento ===================================================================
                                    VL_Comprimento = Comprim

                                    '=== Proprietário ==================================================================
                                    Id_Proprietario = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`proprietario`", "codigo_sgd = '" & Replace(Prop, "'", "''") & "'", 1, True)

                                    '=== Id Antigo =====================================================================
                                    ID_Shape = IIf(IsNumeric(NumId) = True, NumId, 0)


                                    '=== Id Segmento ===================================================================
                                    Id_Segmento = Get_Id_Segmento(Estrutura, Formacao, Mat_Fas, Iso_Fas, Bit_Fas, Mat_Neu, Iso_Neu, Bit_Neu, Codigo_SGD_Fases)


                                    '=== Id Região =====================================================================
                                    Id_Regiao = Get_Id_Regiao_Ponto_Notavel(FNoX, FNoY)
                                    ' The region is looked up first at the end point, then at the
                                    ' start point, with 1 as the last fallback. For example, 0 at
                                    ' (FNoX, FNoY) and 7 at (SNoX, SNoY) gives 7, while 0 at both
                                    ' gives 1.
                                    If Id_Regiao = 0 Then Id_Regiao = Get_Id_Regiao_Ponto_Notavel(SNoX, SNoY)
                                    If Id_Regiao = 0 Then Id_Regiao = 1

                                    '========= Verificar se o objeto já foi importado ===================================
                                    If chk_Novas.Checked = True Then
                                        ' In chk_Novas mode a row is inserted only when no
                                        ' existing row has the same id_antigo. For example, a
                                        ' source row with NUMID 1520 is skipped if a row with
                                        ' id_antigo 1520 is already in the table.
                                        bNovo = Not Clas_Main.VerificaRegistroTabela("id", Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao`", "`id_antigo` = " & ID_Shape)
                                    Else
                                        ' In full-reload mode the table was emptied inside this
                                        ' transaction, so every source row is inserted.
                                        bNovo = True
                                    End If

                                    If bNovo = True Then
                                        ' Uses MySQL's INSERT ... SET form. Writing `id` = 0 lets
                                        ' MySQL generate the next AUTO_INCREMENT value under the
                                        ' default SQL mode. The sg_ and ds_ columns for feeder,
                                        ' owner, region, segment and the four tipo lookups are not
                                        ' set here; the UPDATEs after the loop fill them.
                                        sSQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` SET"
                                        sSQL = sSQL & "  `id` = 0"
                                        sSQL = sSQL & ", `sigla` = ''"
                                        sSQL = sSQL & ", `descricao` = ''"

                                        ' Every text value, here and in the conversion lookups
                                        ' above, has each apostrophe doubled before it is
                                        ' embedded. A value such as O'K is written as 'O''K', so
                                        ' the literal stays well formed.
                                        sSQL = sSQL & ", `id_distribuidora` = " & Id_Distribuidora
                                        sSQL = sSQL & ", `sg_distribuidora` = '" & Replace(Sigla_Distribuidora, "'", "''") & "'"
                                        sSQL = sSQL & ", `ds_distribuidora` = '" & Replace(Descricao_Distribuidora, "'", "''") & "'"

                                        sSQL = sSQL & ", `id_conjunto_eletrico` = " & Id_Conjunto_Eletrico
                                        sSQL = sSQL & ", `sg_conjunto_eletrico` = '" & Replace(Sigla_Conjunto_Eletrico, "'", "''") & "'"
                                        sSQL = sSQL & ", `ds_conjunto_eletrico` = '" & Replace(Descricao_Conjunto_Eletrico, "'", "''") & "'"

                                        sSQL = sSQL & ", `id_subestacao` = " & Id_Subestacao
                                        sSQL = sSQL & ", `sg_subestacao` = '" & Replace(Sigla_Subestacao, "'", "''") & "'"
                                        sSQL = sSQL & ", `ds_subestacao` = '" & Replace(Descricao_Subestacao, "'", "''") & "'"

                                        ' Feeder and segment ids of 0 or less are written as NULL;
                                        ' for example, an Id_Alimentador of 0 becomes
                                        ' `id_alimentador` = NULL. The other ids are written as
                                        ' numbers even when they are 0.
                                        sSQL = sSQL & ", `id_alimentador` = " & IIf(Id_Alimentador > 0, Id_Alimentador, "NULL")
                                        ' The owner code is converted through
                                        ' conversao_nss.proprietario. A NULL PROPRIETARIO is
                                        ' searched as an empty code.
                                        sSQL = sSQL & ", `id_proprietario` = " & Id_Proprietario
                                        sSQL = sSQL & ", `id_regiao` = " & Id_Regiao
                                        ' Id_Segmento comes from Get_Id_Segmento, which receives
                                        ' the row's construction fields and the phase code.
                                        sSQL = sSQL & ", `id_segmento` = " & IIf(Id_Segmento > 0, Id_Segmento, "NULL")
                                        sSQL = sSQL & ", `id_tipo_natureza` = " & Id_Tipo_Natureza
                                        sSQL = sSQL & ", `id_tipo_trecho` = " & Id_Tipo_Trecho

                                        sSQL = sSQL & ", `id_tipo_jumper` = " & Id_Tipo_Jumper
                                        ' The phase-connection lookup passes 0 as its fourth
                                        ' argument, where the feeder, trecho, natureza, jumper and
                                        ' owner lookups pass 1.
                                        sSQL = sSQL & ", `id_tipo_fase_conexao` = " & Id_tipo_Fase_Conexao
                                        ' qt_fios is the character count of the trimmed FASES
                                        ' code, independent of QTDFASES. For example, " ABCN "
                                        ' gives 4, and a NULL FASES gives 0.
                                        sSQL = sSQL & ", `qt_fios` = " & QT_Fios

                                        ' qt_fases is copied unchanged from the QTDFASES field.
                                        sSQL = sSQL & ", `qt_fases` = " & QT_Fases
                                        ' Double values pass through Clas_Main.Set_Double_MySql
                                        ' before they are concatenated into the statement.
                                        sSQL = sSQL & ", `vl_comprimento` = " & Clas_Main.Set_Double_MySql(VL_Comprimento)

                                        sSQL = sSQL & ", `s_nox` = " & Clas_Main.Set_Double_MySql(SNoX)
                                        sSQL = sSQL & ", `s_noy` = " & Clas_Main.Set_Double_MySql(SNoY)
                                        sSQL = sSQL & ", `f_nox` = " & Clas_Main.Set_Double_MySql(FNoX)
                                        sSQL = sSQL & ", `f_noy` = " & Clas_Main.Set_Double_MySql(FNoY)

                                        sSQL = sSQL & ", `padrao` = 0"
                                        sSQL = sSQL & ", `ativo` = 1"
                                        ' dt_cadastro takes the MySQL server time at insert, and
                                        ' every imported row is stored with ativo 1 and padrao 0.
                                        sSQL = sSQL & ", `dt_cadastro` = CURRENT_TIMESTAMP() "
                                        ' A numeric NUMID becomes id_antigo unchanged; for
                                        ' example, "1520" gives 1520. A NULL or non-numeric one
                                        ' such as "X12" gives 0. This is the value the chk_Novas
                                        ' check compares against.
                                        sSQL = sSQL & ", `id_antigo` = " & ID_Shape

                                        ' Runs inside the open transaction. A failure here jumps
                                        ' to the Catch, whose ROLLBACK discards the DELETE and all
                                        ' earlier inserts of this run.
                                        Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                    End If

                                    .MoveNext()
                                    ' This step runs after MoveNext for every row, including rows
                                    ' skipped in chk_Novas mode, so the bar reaches the count set
                                    ' before the loop.
                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)
                                End While

                                ' The second bar is sized 8, one step for each of the eight UPDATE
                                ' statements below.
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 8)


                                ' Each UPDATE joins segmento_media_tensao to a lookup table on the
                                ' stored id and copies the sigla and descricao into the matching
                                ' sg_ and ds_ columns. They act on every row of the table, not
                                ' only on rows inserted in this run. A row whose id finds no
                                ' match, such as a NULL id_alimentador, is left unchanged.
                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`alimentador` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_alimentador` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_alimentador` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_alimentador` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' id_proprietario was written as a number even when the conversion
                                ' gave 0, so such a row takes names only from a proprietario row
                                ' with id 0.
                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`proprietario` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_proprietario` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_proprietario` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_proprietario` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Region names for the id chosen from the end point, the start
                                ' point or the fallback of 1.
                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`regiao` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_regiao` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_regiao` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_regiao` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Segment names come from segmento_condutor, joined on
                                ' id_segmento. A NULL id_segmento leaves the columns unchanged.
                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`segmento_condutor` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_segmento` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_segmento` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_segmento` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Nature, trecho, jumper and phase-connection names follow the
                                ' same join pattern on their own id columns.
                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`tipo_natureza_segmento` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_tipo_natureza` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_tipo_natureza` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_tipo_natureza` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`tipo_trecho_segmento` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_tipo_trecho` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_tipo_trecho` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_tipo_trecho` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`tipo_jumper_segmento` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_tipo_jumper` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_tipo_jumper` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_tipo_jumper` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                sSQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`segmento_media_tensao` `a`, "
                                sSQL = sSQL & Clas_Main.Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` SET "
                                sSQL = sSQL & "  `a`.`sg_tipo_fase_conexao` = `b`.`sigla`, "
                                sSQL = sSQL & "`a`.`ds_tipo_fase_conexao` = `b`.`descricao` "
                                sSQL = sSQL & "WHERE `a`.`id_tipo_fase_conexao` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(sSQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' COMMIT makes the DELETE, the inserts and the eight UPDATEs
                                ' permanent together. It is reached only when the source had rows
                                ' and no statement threw.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")
                            End If

                            ' Closes the Oracle recordset only when it was open; the reference
                            ' itself is released in Finally.
                            .Close()
                        End If
                    End With
                    ' This message also appears when the source is empty. In that case no rows
                    ' were changed.
                    MsgBox("OK")
                End If
            End If

        Catch ex As Exception
            ' This also runs when the exception was raised before START TRANSACTION, for example
            ' during the Oracle reading.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            ' The error text is shown after the ROLLBACK has been sent to MySQL.
            MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs after success, after an exception and after the silent exits when connecting or
            ' querying fails. In each of these cases the Oracle connection is closed here.
            rsOracle = Nothing
            Clas_Oracle.Disconnect_Oracle()

        End Try
    End Sub

End Class
