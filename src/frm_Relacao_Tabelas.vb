' Copies notable-point records from the Oracle table PONTOSIG_LT into the MySQL `ponto_notavel`
' table and then fills in their derived names. Each Oracle row's codes are translated to local ids
' through lookup tables in `conversao_nss` and `BD_Cep_Nss`, and the row is inserted. After the
' loop, joined UPDATEs copy sigla and descricao values from the related tables, and a final UPDATE
' builds the composite sigla and descricao. The button handler starts the run. The chk_Novas
' checkbox chooses between a full reload and inserting only records whose `id_antigo` is not yet
' present.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO
Imports Falcon_Sup
Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens Oracle, reads every PONTOSIG_LT row, and writes through the shared
    ''' Clas_MySQL.Adodb_Connection inside one MySQL transaction. The Oracle connection is opened
    ''' and closed within this call.
    ''' </summary>
    Private Sub Importar_Ponto_Notavel_Indra()

        ' The schema is the Oracle user name in upper case. Rows come in ascending NUMID order, so
        ' inserted ids follow that order.
        Dim lSql As String = "SELECT " &
                        "NUMID, " &
                        "TIPO, " &
                        "PROPRIETARIO, " &
                        "LOCALIZACAO, " &
                        "CARACTERISTICA, " &
                        "LOCAL, " &
                        "NOX, " &
                        "NOY, " &
                        "REALX, " &
                        "REALY " &
                        "FROM " & Clas_Oracle.Oracle_User_Name.ToUpper() & ".PONTOSIG_LT " &
                        "ORDER BY NUMID ASC"

        Dim lRst As New ADODB.Recordset

        ' Per-row flag deciding whether an INSERT is issued; it is recomputed for every record.
        Dim lCriar As Boolean = True
        ' Set only after the recordset was found open and then closed; it selects the final OK or
        ' error message.
        Dim lImportado As Boolean = False

        Dim l_NUMID As String = ""
        Dim l_TIPO As Integer = 0
        Dim l_PROPRIETARIO As String = ""
        Dim l_LOCALIZACAO As String = ""
        Dim l_CARACTERISTICA As String = ""
        Dim l_LOCAL As String = ""
        Dim l_NOX As Double = 0
        Dim l_NOY As Double = 0
        Dim l_REALX As Double = 0
        Dim l_REALY As Double = 0

        ' Every inserted row gets distribuidora id 44. Its sigla and descricao are read once from
        ' BD_Falcon, before the Oracle connection, and reused for all rows.
        Dim l_ID_DISTRIBUIDORA As Double = 44
        Dim l_SG_DISTRIBUIDORA As String = Mod_Hand.Get_Value_Field_Table("sigla", "`distribuidora`", "id = " & l_ID_DISTRIBUIDORA, "", Clas_Main.Integracao.BD_Falcon, True, False)
        Dim l_DS_DISTRIBUIDORA As String = Mod_Hand.Get_Value_Field_Table("descricao", "`distribuidora`", "id = " & l_ID_DISTRIBUIDORA, "", Clas_Main.Integracao.BD_Falcon, True, False)


        ' Resolved again for every Oracle row from its codes.
        Dim l_ID_TIPO_PONTO_NOTAVEL As Double = 0
        Dim l_ID_PROPRIETARIO As Double = 0
        Dim l_ID_REGIAO As Double = 0
        Dim l_ID_CARACTERISTICA As Double = 0

        ' Every inserted row gets conjunto_eletrico id 1, with its sigla and descricao read once
        ' here.
        Dim l_ID_CONJUNTO_ELETRICO As Double = 1
        Dim l_SG_CONJUNTO_ELETRICO As String = Mod_Hand.Get_Value_Field_Table("sigla", "`conjunto_eletrico`", "id = " & l_ID_CONJUNTO_ELETRICO, "", Clas_Main.Integracao.BD_Falcon, True, False)
        Dim l_DS_CONJUNTO_ELETRICO As String = Mod_Hand.Get_Value_Field_Table("descricao", "`conjunto_eletrico`", "id = " & l_ID_CONJUNTO_ELETRICO, "", Clas_Main.Integracao.BD_Falcon, True, False)

        ' Location ids are not read from Oracle; they come from the BD_Cep_Nss bairro row matched
        ' to the record's LOCAL code.
        Dim l_ID_UF As Double = 0
        Dim l_ID_CIDADE As Double = 0
        Dim l_ID_DISTRITO As Double = 0
        Dim l_ID_BAIRRO As Double = 0

        Try
            ' If the connection fails, no MySQL statement runs, lImportado stays False and the
            ' error box is shown.
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then

                If Clas_Oracle.Query_Consult_Oracle(lSql, lRst, False, True) Then

                    With lRst
                        ' A recordset that is not open skips everything, including the OK message.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            ' With zero rows no transaction is started and nothing is deleted, so
                            ' existing `ponto_notavel` rows stay as they were.
                            If .RecordCount > 0 Then


                                ' Without "only new", the counter is reset before START TRANSACTION
                                ' (ALTER TABLE commits implicitly) and every row is deleted inside
                                ' the transaction, so a ROLLBACK in the Catch restores them.
                                If Not chk_Novas.Checked Then
                                    lSql = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` AUTO_INCREMENT = 1"
                                    Clas_MySQL.Adodb_Connection.Execute(lSql)
                                End If

                                ' START TRANSACTION runs on the same connection as every later
                                ' statement, which is what lets the single COMMIT or ROLLBACK
                                ' cover them.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")

                                If Not chk_Novas.Checked Then
                                    lSql = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel`"
                                    Clas_MySQL.Adodb_Connection.Execute(lSql)
                                End If

                                ' The first progress bar's maximum is the Oracle row count, and
                                ' each loop pass advances it by one.
                                Mod_Head.Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                                ' The delete, inserts and the name UPDATEs share this transaction
                                ' and are committed together at the end.

                                Do While Not .EOF

                                    ' NULL Oracle values get fallbacks: NUMID "", TIPO 1,
                                    ' PROPRIETARIO "C", LOCALIZACAO "U", CARACTERISTICA "", LOCAL
                                    ' "0043" and coordinates 0. IIf returns Object, so each value
                                    ' is converted implicitly on assignment. A value that cannot
                                    ' convert, such as non-numeric TIPO text, throws and ends in
                                    ' the rollback.
                                    l_NUMID = IIf(IsDBNull(.Fields("NUMID").Value), "", .Fields("NUMID").Value)
                                    l_TIPO = IIf(IsDBNull(.Fields("TIPO").Value), 1, .Fields("TIPO").Value)
                                    l_PROPRIETARIO = IIf(IsDBNull(.Fields("PROPRIETARIO").Value), "C", .Fields("PROPRIETARIO").Value)
                                    l_LOCALIZACAO = IIf(IsDBNull(.Fields("LOCALIZACAO").Value), "U", .Fields("LOCALIZACAO").Value)
                                    l_CARACTERISTICA = IIf(IsDBNull(.Fields("CARACTERISTICA").Value), "", .Fields("CARACTERISTICA").Value)
                                    l_LOCAL = IIf(IsDBNull(.Fields("LOCAL").Value), "0043", .Fields("LOCAL").Value)
                                    l_NOX = IIf(IsDBNull(.Fields("NOX").Value), 0, .Fields("NOX").Value)
                                    l_NOY = IIf(IsDBNull(.Fields("NOY").Value), 0, .Fields("NOY").Value)
                                    l_REALX = IIf(IsDBNull(.Fields("REALX").Value), 0, .Fields("REALX").Value)
                                    l_REALY = IIf(IsDBNull(.Fields("REALY").Value), 0, .Fields("REALY").Value)

                                    ' TIPO is numeric and goes into the condition unquoted. The
                                    ' other codes are quoted, with single quotes doubled so a code
                                    ' like O'X becomes 'O''X'. Each lookup passes its own fourth
                                    ' argument.
                                    l_ID_TIPO_PONTO_NOTAVEL = Mod_Hand.Get_Value_Field_Table("id_falcon", "`tipo_ponto_notavel`", "codigo_sgd = " & l_TIPO, 5, "`conversao_nss`", True, False)
                                    l_ID_PROPRIETARIO = Mod_Hand.Get_Value_Field_Table("id_falcon", "`proprietario`", "codigo_sgd = '" & Replace(l_PROPRIETARIO, "'", "''") & "'", 1, "`conversao_nss`", True, False)
                                    l_ID_REGIAO = Mod_Hand.Get_Value_Field_Table("id_falcon", "`regiao`", "codigo_sgd = '" & Replace(l_LOCALIZACAO, "'", "''") & "'", 1, "`conversao_nss`", True, False)
                                    l_ID_CARACTERISTICA = Mod_Hand.Get_Value_Field_Table("id_falcon", "`caracteristica`", "codigo_sgd = '" & Replace(l_CARACTERISTICA, "'", "''") & "'", 74, "`conversao_nss`", True, False)

                                    ' The bairro id must be resolved first, because the UF, cidade
                                    ' and distrito ids are read from the BD_Cep_Nss bairro row
                                    ' with that id. Each Oracle row therefore costs eight lookup
                                    ' queries.
                                    l_ID_BAIRRO = Mod_Hand.Get_Value_Field_Table("id_falcon", "`bairro`", "codigo_sgd = '" & Replace(l_LOCAL, "'", "''") & "'", 36456, "`conversao_nss`", True, False)
                                    l_ID_UF = Mod_Hand.Get_Value_Field_Table("id_uf", "`bairro`", "id = " & l_ID_BAIRRO, 0, Clas_Main.Integracao.BD_Cep_Nss, True, False)
                                    l_ID_CIDADE = Mod_Hand.Get_Value_Field_Table("id_cidade", "`bairro`", "id = " & l_ID_BAIRRO, 0, Clas_Main.Integracao.BD_Cep_Nss, True, False)
                                    l_ID_DISTRITO = Mod_Hand.Get_Value_Field_Table("id_distrito", "`bairro`", "id = " & l_ID_BAIRRO, 0, Clas_Main.Integracao.BD_Cep_Nss, True, False)

                                    ' Only-new mode inserts a record when no `ponto_notavel` row
                                    ' has the same `id_antigo`. A non-numeric NUMID is compared as
                                    ' 0, the same value the INSERT stores.
                                    If chk_Novas.Checked Then
                                        lCriar = Not Clas_Main.VerificaRegistroTabela("id", Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel`", "`id_antigo` = " & IIf(IsNumeric(l_NUMID), l_NUMID, 0))
                                    Else
                                        lCriar = True
                                    End If

                                    If lCriar Then
                                        ' The INSERT uses MySQL's SET form. The sg_ and ds_
                                        ' columns for tipo, proprietario, regiao, caracteristica
                                        ' and location are not set here; the UPDATEs after the
                                        ' loop fill them.
                                        lSql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` SET"
                                        lSql = lSql & "  `id_distribuidora` = " & l_ID_DISTRIBUIDORA
                                        lSql = lSql & ", `sg_distribuidora` = '" & Replace(l_SG_DISTRIBUIDORA, "'", "''") & "'"
                                        lSql = lSql & ", `ds_distribuidora` = '" & Replace(l_DS_DISTRIBUIDORA, "'", "''") & "'"
                                        lSql = lSql & ", `id_tipo_ponto_notavel` = " & l_ID_TIPO_PONTO_NOTAVEL
                                        lSql = lSql & ", `id_proprietario` = " & l_ID_PROPRIETARIO
                                        lSql = lSql & ", `id_regiao` = " & l_ID_REGIAO

                                        ' A caracteristica id of 0 or less is stored as NULL, so
                                        ' the caracteristica join below finds no partner for that
                                        ' row.
                                        lSql = lSql & ", `id_caracteristica` = " & IIf(l_ID_CARACTERISTICA > 0, l_ID_CARACTERISTICA, "NULL")
                                        lSql = lSql & ", `id_conjunto_eletrico` = " & l_ID_CONJUNTO_ELETRICO
                                        lSql = lSql & ", `sg_conjunto_eletrico` = '" & Replace(l_SG_CONJUNTO_ELETRICO, "'", "''") & "'"
                                        lSql = lSql & ", `ds_conjunto_eletrico` = '" & Replace(l_DS_CONJUNTO_ELETRICO, "'", "''") & "'"
                                        lSql = lSql & ", `id_uf` = " & l_ID_UF
                                        lSql = lSql & ", `id_cidade` = " & l_ID_CIDADE
                                        lSql = lSql & ", `id_distrito` = " & l_ID_DISTRITO
                                        lSql = lSql & ", `id_bairro` = " & l_ID_BAIRRO
                                        lSql = lSql & ", `id_logradouro` = NULL"
                                        lSql = lSql & ", `ds_logradouro` = NULL"
                                        lSql = lSql & ", `id_situacao` = 1"
                                        lSql = lSql & ", `sg_situacao` = 'IN'"
                                        lSql = lSql & ", `ds_situacao` = 'Instalado'"
                                        lSql = lSql & ", `qt_uso_mutuo` = NULL"
                                        lSql = lSql & ", `numero_serie` = NULL"
                                        ' The r_ columns receive REALX and REALY and the v_
                                        ' columns receive NOX and NOY, each formatted by
                                        ' Set_Double_MySql before being placed in the SQL text.
                                        lSql = lSql & ", `r_nox` = " & Clas_Main.Set_Double_MySql(l_REALX)
                                        lSql = lSql & ", `r_noy` = " & Clas_Main.Set_Double_MySql(l_REALY)
                                        lSql = lSql & ", `v_nox` = " & Clas_Main.Set_Double_MySql(l_NOX)
                                        lSql = lSql & ", `v_noy` = " & Clas_Main.Set_Double_MySql(l_NOY)
                                        lSql = lSql & ", `ativo` = 1"
                                        lSql = lSql & ", `dt_cadastro` = CURRENT_TIMESTAMP()"
                                        ' Uses the same numeric-or-0 rule as the existence check,
                                        ' so both modes agree on which `id_antigo` a record has.
                                        lSql = lSql & ", `id_antigo` = " & IIf(IsNumeric(l_NUMID), l_NUMID, 0)

                                        ' Any failure here jumps to the Catch, which rolls back
                                        ' the delete and every insert made so far.
                                        Clas_MySQL.Adodb_Connection.Execute(lSql)
                                    End If


                                    ' MoveNext comes before the progress step; leaving it out
                                    ' would loop forever on the same record.
                                    .MoveNext()


                                    Mod_Head.Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)

                                Loop


                                ' The second bar's maximum of 6 matches the six single-step
                                ' advances that follow: five after starting each UPDATE and one
                                ' after the last.
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 6)
                                ' These multi-table UPDATEs have no filter on new rows. In
                                ' only-new mode they also rewrite names on rows that already
                                ' existed.
                                lSql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`tipo_ponto_notavel` `b` SET  " &
                                       " `a`.`sg_tipo_ponto_notavel` = `b`.`sigla`, " &
                                       "`a`.`ds_tipo_ponto_notavel` = `b`.`descricao` " &
                                       "WHERE `a`.`id_tipo_ponto_notavel` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(lSql)

                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                lSql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`proprietario` `b` SET  " &
                                       " `a`.`sg_proprietario` = `b`.`sigla`, " &
                                       "`a`.`ds_proprietario` = `b`.`descricao` " &
                                       "WHERE `a`.`id_proprietario` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(lSql)

                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' Rows whose id_regiao has no match in `regiao` keep their
                                ' sg_regiao and ds_regiao unchanged.
                                lSql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`regiao` `b` SET  " &
                                       " `a`.`sg_regiao` = `b`.`sigla`, " &
                                       "`a`.`ds_regiao` = `b`.`descricao` " &
                                       "WHERE `a`.`id_regiao` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(lSql)

                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                lSql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`caracteristica` `b` SET  " &
                                       " `a`.`sg_caracteristica` = `b`.`sigla`, " &
                                       "`a`.`ds_caracteristica` = `b`.`descricao` " &
                                       "WHERE `a`.`id_caracteristica` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(lSql)

                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' Names for UF, cidade, distrito and bairro all come from the
                                ' single BD_Cep_Nss bairro row matched by `id_bairro`.
                                lSql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` `a`, " & Clas_Main.Integracao.BD_Cep_Nss & ".`bairro` `b` SET  " &
                                       " `a`.`sg_uf` = `b`.`sg_uf`, " &
                                       "`a`.`ds_uf` = `b`.`ds_uf`, " &
                                       "`a`.`ds_cidade` = `b`.`ds_cidade`, " &
                                       "`a`.`ds_distrito` = `b`.`ds_distrito`, " &
                                       "`a`.`ds_bairro` = `b`.`descricao` " &
                                       "WHERE `a`.`id_bairro` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(lSql)

                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' This UPDATE must run after the four joins because it reads the
                                ' sg_ and ds_ columns they fill. With tipo "T", proprietario "P",
                                ' caracteristica "C" and regiao "R", sigla becomes "T_P_C_R".
                                ' MySQL CONCAT returns NULL if any part is NULL, as happens when
                                ' `id_caracteristica` was stored as NULL.
                                lSql = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`ponto_notavel` `a` SET  " &
                                       " `a`.`sigla` = CONCAT(`a`.`sg_tipo_ponto_notavel`,'_',`a`.`sg_proprietario`,'_',`a`.`sg_caracteristica`,'_',`a`.`sg_regiao`), " &
                                       "`a`.`descricao` = CONCAT(`a`.`ds_tipo_ponto_notavel`,' / ',`a`.`ds_proprietario`,' / ',`a`.`ds_caracteristica`,' / ',`a`.`ds_regiao`)"
                                Clas_MySQL.Adodb_Connection.Execute(lSql)

                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' A single COMMIT makes the delete, inserts and all UPDATEs
                                ' visible together.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")

                            End If
                            ' Reached for an open recordset whether or not it had rows, so the
                            ' zero-row case still reports OK.
                            .Close()
                            lImportado = True
                        End If
                    End With
                End If
            End If

            ' OK is shown only when the recordset was opened and processed, including when there
            ' are no rows; otherwise the connection or query did not succeed.
            If lImportado Then
                MsgBox("OK")
            Else
                MessageBox.Show("Erro: falha na conexão ou consulta Oracle.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            ' ROLLBACK runs even when the failure came before START TRANSACTION, such as in the
            ' Oracle query or the ALTER. If this statement itself throws, the error box below is
            ' skipped, but Finally still runs.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on failure, so the Oracle connection is always released.
            lRst = Nothing
            Clas_Oracle.Disconnect_Oracle()
        End Try

    End Sub

    ''' <summary>
    ''' The button runs the whole import synchronously on the UI thread, and the progress bars are
    ''' updated from inside that call.
    ''' </summary>
    Private Sub btn_Ponto_Notavel_Click(sender As Object, e As EventArgs) Handles btn_Ponto_Notavel.Click
        Importar_Ponto_Notavel_Indra()
    End Sub

End Class
