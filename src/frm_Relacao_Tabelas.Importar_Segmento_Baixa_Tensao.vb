' Rebuilds the MySQL low-voltage segment table from the Oracle table REDESECUNDARIA_LT. Each
' source row is read from an ADODB recordset, its codes are turned into Falcon ids through
' single-value lookups, and one row is inserted per source row. After the loop, a series of joined
' UPDATEs copies the sigla and descricao of each referenced record into the new rows. The Oracle
' connection is released in the Finally block; the MySQL statements share Adodb_Connection and one
' transaction that covers the DELETE, the inserts and the updates.
Option Explicit On


Imports ADODB
Imports System.Convert
Imports System.Windows.Forms

Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_SGBD
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sys

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "IMPORTAR DADOS"

#Region "SEGMENTO BAIXA"

#Region "IMPORTAR SEGMENTO BAIXA TENSÃO"

    ''' <summary>
    ''' Runs the whole import in one pass: lookups of the fixed ids, the Oracle query, the wipe and
    ''' reload of segmento_baixa_tensao, and the denormalising updates. Progress is driven on two
    ''' sets of controls, the per-row bar and the update bar.
    ''' </summary>
    Private Sub Importar_Segmento_Baixa_Tensao()

        Dim Comando As String = ""
        Dim Rst_Oracle As New ADODB.Recordset
        Dim Codigo_Segmento As Double = 0
        Dim Fase As String = ""
        Dim Result As String = ""

        '...................................................
        'DADOS DA DISTRIBUIDORA DO USUÁRIO
        Dim Codigo_Distribuidora As Double = 44
        ' The distributor, electrical set and substation ids are fixed in code at 44, 1 and 1.
        ' Their sigla and descricao are fetched once here, before the loop, and copied unchanged
        ' into every inserted row.
        Dim Sigla_Distribuidora As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`distribuidora`", "id = " & Codigo_Distribuidora, "", True)
        Dim Descricao_Distribuidora As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`distribuidora`", "id = " & Codigo_Distribuidora, "", True)

        Dim Codigo_Conjunto_Eletrico As Double = 1
        Dim Sigla_Conjunto_Eletrico As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & Codigo_Conjunto_Eletrico, "", True)
        Dim Descricao_Conjunto_Eletrico As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & Codigo_Conjunto_Eletrico, "", True)

        Dim Codigo_Subestacao As Double = 1
        Dim Sigla_Subestacao As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`subestacao`", "id = " & Codigo_Subestacao, "", True)
        Dim Descricao_Subestacao As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`subestacao`", "id = " & Codigo_Subestacao, "", True)
        '...................................................
        'DADOS PARA IMPORTAR
        Dim Codigo_Alimentador As Double = 0
        Dim Codigo_Proprietario As Double = 0
        Dim Codigo_Regiao As Double = 0
        Dim Codigo_Un_Transformador As Double = 0
        Dim Codigo_Tipo_Natureza As Double = 0
        Dim Codigo_Tipo_Jumper As Double = 0
        Dim Codigo_Segmento_Baixa_Tensao As Double = 0
        Dim Codigo_Tipo_Fase_Conexao As Double = 0
        Dim Quantidade_Fios As Integer = 0
        Dim Quantidade_Fases As Integer = 0
        Dim Comprimento As Double = 0

        Dim Xa As Double = 0
        Dim Ya As Double = 0
        Dim Xb As Double = 0
        Dim Yb As Double = 0

        ' Holds NUMID in numeric form for the id_antigo column, or 0 when the source value is not
        ' numeric.
        Dim Id_Import As Double = 0
        '...................................................

        Dim Un_Transformador As String = ""
        Dim Natureza_Segmento As String = ""
        Dim Jumper As String = ""
        Dim Fases As String = ""

        Dim Ponto_X_de As Double = 0
        Dim Ponto_Y_de As Double = 0
        Dim Ponto_X_para As Double = 0
        Dim Ponto_Y_para As Double = 0

        Dim Tipo_Segmento As String = ""
        Dim Estrutura As String = ""
        Dim Formacao As String = ""

        Dim Bitola_Fases As String = ""
        Dim Material_Fases As String = ""
        Dim Isolacao_Fases As String = ""

        Dim Bitola_Neutro As String = ""
        Dim Material_Neutro As String = ""
        Dim Isolacao_Neutro As String = ""

        Dim Qtd_Fases As Integer = 0
        Dim Vl_Comprimento As Double = 0

        ' Kept as a string so that a non-numeric NUMID can be detected at the Id_Import step
        ' instead of failing on conversion.
        Dim Id_Antigo As String = ""

        Try

            ' Reads every row of REDESECUNDARIA_LT from the schema named after the upper-cased
            ' Oracle user. There is no WHERE and no ORDER BY, so rows are inserted in whatever
            ' order Oracle returns them.
            Comando = "SELECT " &
                "INSTALACAO, " &
                "NATUREZA, " &
                "JUMPER, " &
                "FASES, " &
                "NOX, " &
                "NOY, " &
                "FONTEX, " &
                "FONTEY, " &
                "TIPO_SEGTO, " &
                "ESTRUTURA, " &
                "FORMACAO, " &
                "BIT_FAS, " &
                "MAT_FAS, " &
                "ISO_FAS, " &
                "BIT_NEU, " &
                "MAT_NEU, " &
                "ISO_NEU, " &
                "QTDFASES, " &
                "COMPRIMENTO, " &
                "NUMID " &
                "FROM " & Oracle_User_Name.ToUpper & ".REDESECUNDARIA_LT"

            ' If either the connection or the query returns False, the method ends without any
            ' message from here. The Finally block still disconnects Oracle.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(Comando, Rst_Oracle, False, True) Then

                    With Rst_Oracle

                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            ' With no positive row count, the target table is neither altered,
                            ' backed up nor emptied, so an empty source leaves the existing
                            ' segments in place.
                            If .RecordCount > 0 Then

                                ' This ALTER TABLE runs before START TRANSACTION, because
                                ' ALTER TABLE commits implicitly in MySQL. The table still holds
                                ' its rows here, so AUTO_INCREMENT goes back to 1 only when the
                                ' table is already empty.
                                Comando = "ALTER TABLE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` AUTO_INCREMENT = 1"
                                Adodb_Connection.Execute(Comando)

                                ' This runs before the transaction opens, so whatever it writes
                                ' is not covered by the ROLLBACK below.
                                Backup_Restaure_Segmento_Condutor()

                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                                ' The DELETE and every INSERT and UPDATE from here to COMMIT are
                                ' undone together if any of them throws.
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' Every existing segment row is removed, which makes the import a
                                ' full replacement rather than a merge. Because this runs inside
                                ' the transaction, a ROLLBACK on a transactional table engine
                                ' brings the deleted rows back.
                                Comando = "DELETE FROM " & Integracao.BD_Falcon & ".`segmento_baixa_tensao`"
                                Adodb_Connection.Execute(Comando)

                                ' One iteration per source row. Each iteration resolves lookups,
                                ' inserts exactly one target row and advances the recordset.
                                Do While Not .EOF

                                    ' A null INSTALACAO becomes "0000" and other null text fields
                                    ' become empty strings. IIf evaluates both branches, so each
                                    ' field value is read even when it is null.
                                    Un_Transformador = IIf(IsDBNull(.Fields("INSTALACAO").Value), "0000", .Fields("INSTALACAO").Value)
                                    Natureza_Segmento = IIf(IsDBNull(.Fields("NATUREZA").Value), "", .Fields("NATUREZA").Value)
                                    Jumper = IIf(IsDBNull(.Fields("JUMPER").Value), "", .Fields("JUMPER").Value)
                                    Fases = IIf(IsDBNull(.Fields("FASES").Value), "", .Fields("FASES").Value)

                                    ' NOX/NOY hold the start point and FONTEX/FONTEY the end
                                    ' point. The "0" defaults are strings that are converted
                                    ' implicitly to 0 when assigned to these Double variables, and
                                    ' likewise for QTDFASES and COMPRIMENTO below.
                                    Ponto_X_de = IIf(IsDBNull(.Fields("NOX").Value), "0", .Fields("NOX").Value)
                                    Ponto_Y_de = IIf(IsDBNull(.Fields("NOY").Value), "0", .Fields("NOY").Value)
                                    Ponto_X_para = IIf(IsDBNull(.Fields("FONTEX").Value), "0", .Fields("FONTEX").Value)
                                    Ponto_Y_para = IIf(IsDBNull(.Fields("FONTEY").Value), "0", .Fields("FONTEY").Value)

                                    Tipo_Segmento = IIf(IsDBNull(.Fields("TIPO_SEGTO").Value), "", .Fields("TIPO_SEGTO").Value)
                                    Estrutura = IIf(IsDBNull(.Fields("ESTRUTURA").Value), "", .Fields("ESTRUTURA").Value)
                                    Formacao = IIf(IsDBNull(.Fields("FORMACAO").Value), "", .Fields("FORMACAO").Value)

                                    Bitola_Fases = IIf(IsDBNull(.Fields("BIT_FAS").Value), "", .Fields("BIT_FAS").Value)
                                    Material_Fases = IIf(IsDBNull(.Fields("MAT_FAS").Value), "", .Fields("MAT_FAS").Value)
                                    Isolacao_Fases = IIf(IsDBNull(.Fields("ISO_FAS").Value), "", .Fields("ISO_FAS").Value)

                                    Bitola_Neutro = IIf(IsDBNull(.Fields("BIT_NEU").Value), "", .Fields("BIT_NEU").Value)
                                    Material_Neutro = IIf(IsDBNull(.Fields("MAT_NEU").Value), "", .Fields("MAT_NEU").Value)
                                    Isolacao_Neutro = IIf(IsDBNull(.Fields("ISO_NEU").Value), "", .Fields("ISO_NEU").Value)

                                    Qtd_Fases = IIf(IsDBNull(.Fields("QTDFASES").Value), "0", .Fields("QTDFASES").Value)
                                    Vl_Comprimento = IIf(IsDBNull(.Fields("COMPRIMENTO").Value), "0", .Fields("COMPRIMENTO").Value)
                                    Id_Antigo = IIf(IsDBNull(.Fields("NUMID").Value), "", .Fields("NUMID").Value)

                                    'Unidade transformadora
                                    Codigo_Un_Transformador = GetValorCampoTabela("id", Integracao.BD_Falcon & ".`un_transformador`", "`instalacao` = '" & Replace(Replace(Un_Transformador, "\", "\\"), "'", "''") & "'", 0, True)
                                    'Alimentador              
                                    Codigo_Alimentador = GetValorCampoTabela("id_alimentador", Integracao.BD_Falcon & ".`un_transformador_dlo`", "`id` = " & Codigo_Un_Transformador, 0, True)
                                    'Tipo natureza
                                    Codigo_Tipo_Natureza = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_natureza_segmento`", "codigo_sgd = '" & Replace(Replace(Natureza_Segmento, "\", "\\"), "'", "''") & "'", 1, True)
                                    'Tipo jumper
                                    Codigo_Tipo_Jumper = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_jumper_segmento`", "codigo_sgd = '" & Replace(Replace(Jumper, "\", "\\"), "'", "''") & "'", 1, True)
                                    'Tipo fase conexão
                                    Codigo_Tipo_Fase_Conexao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Replace(Replace(Fases, "\", "\\"), "'", "''") & "'", 0, True)

                                    ' The lookups just above run in a fixed order. The alimentador
                                    ' is read from un_transformador_dlo using the transformer id
                                    ' found first, so a transformer that is not found also leaves
                                    ' the alimentador unresolved. Natureza, jumper and fase codes
                                    ' are translated from codigo_sgd to id_falcon through the
                                    ' conversao_nss schema, with 1 passed as the fourth argument
                                    ' for natureza and jumper and 0 for fase.
                                    Xa = Ponto_X_de
                                    Ya = Ponto_Y_de
                                    Xb = Ponto_X_para
                                    Yb = Ponto_Y_para

                                    Quantidade_Fases = Qtd_Fases
                                    ' The wire count is the number of characters in the trimmed
                                    ' FASES code. For example, "ABCN" gives 4, " AB " gives 2, and
                                    ' a null FASES (stored as "") gives 0. This is independent of
                                    ' qt_fases, which comes straight from QTDFASES.
                                    Quantidade_Fios = Fases.Trim.Length
                                    Comprimento = Vl_Comprimento

                                    ' For example, NUMID "1234" gives 1234, while "A12" or an
                                    ' empty value gives 0, so non-numeric legacy ids are stored as
                                    ' 0 rather than raising an error.
                                    Id_Import = IIf(IsNumeric(Id_Antigo), Id_Antigo, 0)

                                    'ID DO SEGMENTO BAIXA TENSÃO
                                    Codigo_Segmento_Baixa_Tensao = Get_Id_Segmento(Estrutura,
                                                                                   Formacao,
                                                                                   Material_Fases,
                                                                                   Isolacao_Fases,
                                                                                   Bitola_Fases,
                                                                                   Material_Neutro,
                                                                                   Isolacao_Neutro,
                                                                                   Bitola_Neutro,
                                                                                   Fases)

                                    'Proprietário
                                    Codigo_Proprietario = Get_Id_Proprietario_Ponto_Notavel(Xb, Yb)
                                    ' The owner is looked up first at the end point (Xb, Yb) and
                                    ' then at the start point. When both lookups return 0 it falls
                                    ' back to id 1, so id_proprietario is never written as 0.
                                    If Codigo_Proprietario = 0 Then
                                        Codigo_Proprietario = Get_Id_Proprietario_Ponto_Notavel(Xa, Ya)
                                    End If
                                    If Codigo_Proprietario = 0 Then
                                        Codigo_Proprietario = 1
                                    End If
                                    'Região
                                    Codigo_Regiao = Get_Id_Regiao_Ponto_Notavel(Xb, Yb)
                                    ' The region is resolved the same way as the owner: end point,
                                    ' then start point, then id 1.
                                    If Codigo_Regiao = 0 Then
                                        Codigo_Regiao = Get_Id_Regiao_Ponto_Notavel(Xa, Ya)
                                    End If
                                    If Codigo_Regiao = 0 Then
                                        Codigo_Regiao = 1
                                    End If

                                    ' Builds a MySQL INSERT ... SET statement with every value
                                    ' concatenated into the text. Text values are escaped by
                                    ' doubling backslashes and single quotes so they stay inside
                                    ' their quoted literal.
                                    Comando = "INSERT INTO " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` SET"
                                    ' Writing 0 to an AUTO_INCREMENT id makes MySQL generate the
                                    ' next id, unless the server runs with NO_AUTO_VALUE_ON_ZERO.
                                    Comando &= "  `id` = 0"
                                    Comando &= ", `sigla` = ''"
                                    Comando &= ", `descricao` = ''"
                                    Comando &= ", `id_distribuidora` = " & Codigo_Distribuidora
                                    Comando &= ", `sg_distribuidora` = '" & Replace(Replace(Sigla_Distribuidora, "\", "\\"), "'", "''") & "'"
                                    Comando &= ", `ds_distribuidora` = '" & Replace(Replace(Descricao_Distribuidora, "\", "\\"), "'", "''") & "'"
                                    Comando &= ", `id_conjunto_eletrico` = " & Codigo_Conjunto_Eletrico
                                    Comando &= ", `sg_conjunto_eletrico` = '" & Replace(Replace(Sigla_Conjunto_Eletrico, "\", "\\"), "'", "''") & "'"
                                    Comando &= ", `ds_conjunto_eletrico` = '" & Replace(Replace(Descricao_Conjunto_Eletrico, "\", "\\"), "'", "''") & "'"
                                    Comando &= ", `id_subestacao` = " & Codigo_Subestacao
                                    Comando &= ", `sg_subestacao` = '" & Replace(Replace(Sigla_Subestacao, "\", "\\"), "'", "''") & "'"
                                    Comando &= ", `ds_subestacao` = '" & Replace(Replace(Descricao_Subestacao, "\", "\\"), "'", "''") & "'"
                                    ' An alimentador id of 0 or less is written as NULL instead of
                                    ' 0. id_segmento below is treated the same way, while the
                                    ' transformer, natureza, jumper and fase ids are written as
                                    ' returned, even when they are 0.
                                    Comando &= ", `id_alimentador` = " & IIf(Codigo_Alimentador > 0, Codigo_Alimentador, "NULL")
                                    Comando &= ", `id_proprietario` = " & Codigo_Proprietario
                                    Comando &= ", `id_regiao` = " & Codigo_Regiao
                                    Comando &= ", `id_un_transformador` = " & Codigo_Un_Transformador
                                    Comando &= ", `id_tipo_natureza` = " & Codigo_Tipo_Natureza
                                    Comando &= ", `id_tipo_jumper` = " & Codigo_Tipo_Jumper
                                    Comando &= ", `id_segmento` = " & IIf(Codigo_Segmento_Baixa_Tensao > 0, Codigo_Segmento_Baixa_Tensao, "NULL")
                                    Comando &= ", `id_tipo_fase_conexao` = " & Codigo_Tipo_Fase_Conexao
                                    ' The sg_ and ds_ columns for alimentador, owner, region and
                                    ' the other references are not set here. The UPDATE statements
                                    ' after the loop fill them in.
                                    Comando &= ", `qt_fios` = " & Quantidade_Fios
                                    Comando &= ", `qt_fases` = " & Quantidade_Fases
                                    ' Doubles pass through Set_Double_MySql before being
                                    ' concatenated, rather than relying on the default string
                                    ' conversion.
                                    Comando &= ", `vl_comprimento` = " & Set_Double_MySql(Comprimento)
                                    Comando &= ", `s_nox` = " & Set_Double_MySql(Xa)
                                    Comando &= ", `s_noy` = " & Set_Double_MySql(Ya)
                                    Comando &= ", `f_nox` = " & Set_Double_MySql(Xb)
                                    Comando &= ", `f_noy` = " & Set_Double_MySql(Yb)
                                    Comando &= ", `padrao` = 0"
                                    Comando &= ", `ativo` = 1"
                                    ' The timestamp is taken by the MySQL server when the
                                    ' statement runs, so rows inserted in the same import can
                                    ' differ slightly.
                                    Comando &= ", `dt_cadastro` = CURRENT_TIMESTAMP() "
                                    Comando &= ", `id_antigo` = " & Id_Import
                                    ' Each INSERT runs on its own round trip inside the open
                                    ' transaction. If one throws, the loop stops and the Catch
                                    ' rolls back everything from the DELETE onward.
                                    Adodb_Connection.Execute(Comando)

                                    ' Without this call, EOF is never reached and the loop repeats
                                    ' the same row forever.
                                    .MoveNext()

                                    ' Called with 1 and 0 after each row, against the bar set up
                                    ' with the record count before the loop.
                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)

                                Loop

                                'Alimentador
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 8)
                                ' A multi-table UPDATE copies sigla and descricao from the
                                ' referenced table into every segment row whose id matches. Rows
                                ' with a NULL or unmatched id keep their current values. There are
                                ' eight such statements, matching the 8 passed when the update bar
                                ' was set up, each followed by one progress call.
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`alimentador` `b` SET " &
                                  "  `a`.`sg_alimentador` = `b`.`sigla`, " &
                                  "`a`.`ds_alimentador` = `b`.`descricao` " &
                                  "WHERE `a`.`id_alimentador` = `b`.`id` "
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Proprietário
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`proprietario` `b` SET " &
                                  "  `a`.`sg_proprietario` = `b`.`sigla`, " &
                                  "`a`.`ds_proprietario` = `b`.`descricao` " &
                                  "WHERE `a`.`id_proprietario` = `b`.`id` "
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Região
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`regiao` `b` SET " &
                                  "  `a`.`sg_regiao` = `b`.`sigla`, " &
                                  "`a`.`ds_regiao` = `b`.`descricao` " &
                                  "WHERE `a`.`id_regiao` = `b`.`id` "
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Unidade transformadora
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`un_transformador` `b` SET " &
                                  "  `a`.`in_un_transformador` = `b`.`instalacao`, " &
                                  "`a`.`ds_un_transformador` = `b`.`descricao` " &
                                  "WHERE `a`.`id_un_transformador` = `b`.`id` "
                                ' This step copies instalacao into in_un_transformador, rather
                                ' than a sigla, together with the transformer description.
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Segmento Condutor
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`segmento_condutor` `b` SET " &
                                  "  `a`.`sg_segmento` = `b`.`sigla`, " &
                                  "`a`.`ds_segmento` = `b`.`descricao` " &
                                  "WHERE `a`.`id_segmento` = `b`.`id` "
                                ' Only rows with a positive id_segmento can match, since ids of 0
                                ' or less were stored as NULL at insert time.
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Tipo Natureza
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`tipo_natureza_segmento` `b` SET " &
                                  "  `a`.`sg_tipo_natureza` = `b`.`sigla`, " &
                                  "`a`.`ds_tipo_natureza` = `b`.`descricao` " &
                                  "WHERE `a`.`id_tipo_natureza` = `b`.`id` "
                                ' The natureza, jumper and fase tables joined here live in the
                                ' Falcon database and are matched on the id_falcon values that
                                ' were looked up in conversao_nss during the loop.
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Tipo Jumper
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`tipo_jumper_segmento` `b` SET " &
                                  "  `a`.`sg_tipo_jumper` = `b`.`sigla`, " &
                                  "`a`.`ds_tipo_jumper` = `b`.`descricao` " &
                                  "WHERE `a`.`id_tipo_jumper` = `b`.`id` "
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                'Tipo Fase
                                Comando = "UPDATE " & Integracao.BD_Falcon & ".`segmento_baixa_tensao` `a`, " & Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` SET " &
                                  "  `a`.`sg_tipo_fase_conexao` = `b`.`sigla`, " &
                                  "`a`.`ds_tipo_fase_conexao` = `b`.`descricao` " &
                                  "WHERE `a`.`id_tipo_fase_conexao` = `b`.`id` "
                                Adodb_Connection.Execute(Comando)

                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Makes the DELETE, all inserts and all eight updates permanent
                                ' together. Work done before START TRANSACTION does not depend on
                                ' this COMMIT.
                                Adodb_Connection.Execute("COMMIT")

                            End If
                            ' The recordset is closed only when it was reported open, whether or
                            ' not any rows were imported.
                            .Close()

                        End If

                    End With

                    ' This is reached whenever no exception is thrown once the source was read,
                    ' including when it returned no rows.
                    MsgBox("OK")

                End If

            End If

        Catch ex As Exception

            ' This also runs when the error happened before START TRANSACTION.
            Adodb_Connection.Execute("ROLLBACK")
            ' The error text is shown after the rollback, so the MySQL table is already back to
            ' its state before the transaction when the user sees the message.
            MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            ' Runs after success and after any error. It drops the recordset reference and closes
            ' the Oracle connection, while Adodb_Connection is left as it is.
            Rst_Oracle = Nothing
            Disconnect_Oracle()

        End Try

    End Sub

#End Region


#End Region

#End Region

End Class
