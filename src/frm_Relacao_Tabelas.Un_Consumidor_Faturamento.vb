' Rebuilds the un_consumidor_dft table from the billing records in the FatWin `nf` table, one
' month at a time from 2015 through 2019. For each bill it classifies the tariff case from the
' voltage group, the sub-group characters of `ta` and the flag columns. It then pulls the energy,
' demand and injection amounts out of the `itensserv` text with Fat_BuscaValorItem and inserts one
' row per bill whose consumer unit can be matched. Each month's inserts run inside their own
' transaction, and two join updates afterwards copy class and sub-class acronyms and descriptions
' onto the new rows.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic
Imports Falcon_Dic.Mod_Principal

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "btn_Un_Consumidor_Faturamento"
    ''' <summary>
    ''' Runs the whole rebuild from the button; it is not re-entrant and it empties the target table
    ''' first, so a second click discards the previous result.
    ''' </summary>
    Private Sub btn_Un_Consumidor_Faturamento_Click(sender As System.Object, e As System.EventArgs) Handles btn_Un_Consumidor_Faturamento.Click
        ' The original caption is kept so the per-year suffix replaces the old one rather than
        ' piling up, e.g. "Title Ano: 2016" and not "Title Ano: 2015 Ano: 2016".
        Dim str_Titulo As String = Me.Text
        Dim Sql As String = ""

        Dim rst_Fatwin As New ADODB.Recordset

        Dim dbl_id_Un_Consumidor As Double = 0

        Dim dtt_Dt_Leit_Inicial As Date = Nothing
        Dim dtt_Dt_Leit_Termino As Date = Nothing
        Dim dbl_Tipo_Classe As Double = 0
        Dim dbl_Tipo_Classe_Sub As Double = 0

        Dim dbl_Id_Grupo_Tensao As Double = 0

        Dim dbl_Kwh_Ponta As Double = 0
        Dim dbl_Kwh_Intermediario As Double = 0
        Dim dbl_Kwh_Fora_Ponta As Double = 0
        Dim dbl_Kwh_Total As Double = 0

        Dim dbl_Uso_Kwh_Ponta As Double = 0
        Dim dbl_Uso_Kwh_Intermediario As Double = 0
        Dim dbl_Uso_Kwh_Fora_Ponta As Double = 0
        Dim dbl_Uso_Kwh_Total As Double = 0

        Dim dbl_Inj_Kwh_Ponta As Double = 0
        Dim dbl_Inj_Kwh_Intermediario As Double = 0
        Dim dbl_Inj_Kwh_Fora_Ponta As Double = 0
        Dim dbl_Inj_Kwh_Total As Double = 0

        Dim dbl_Kw_Ponta As Double = 0
        Dim dbl_Kw_Fora_Ponta As Double = 0

        Dim bln_MarcBranca As Boolean = False
        Dim bln_MarcLivre As Boolean = False
        Dim bln_MarcParcCativo As Boolean = False

        Dim bln_Reservado As Boolean = False


        Dim str_Id_Grupo_Tensao As String = ""
        Dim str_Sub_Grupo As String = ""
        Dim str_Cod_Classe_Sub As String = ""
        Dim str_Itensserv As String = ""
        Dim lng_ano_mes_ref As Long = 0

        Dim str_ZONA As String = ""
        Dim str_LIVRO As String = ""
        Dim str_CONTA As String = ""

        Try
            ' Emptying the table and resetting AUTO_INCREMENT runs before any transaction is
            ' opened, so the table is cleared even if the load later fails, and new ids restart at
            ' 1.
            Sql = "DELETE FROM " & Integracao.BD_Falcon & ".`un_consumidor_dft`"
            Adodb_Connection.Execute(Sql)
            Sql = "ALTER TABLE " & Integracao.BD_Falcon & ".`un_consumidor_dft` AUTO_INCREMENT = 1"
            Adodb_Connection.Execute(Sql)

            For int_Ano As Integer = 2015 To 2019
                Me.Text = str_Titulo & " Ano: " & int_Ano
                ' The outer bar is sized to 12, one step per month, and is advanced once at the
                ' bottom of each month's pass.
                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 12)

                For int_Mes As Integer = 1 To 12
                    ' The filter value joins the year with a two-digit month, e.g. 2015 and 3 give
                    ' 201503. Since it selects a single month, the ordering effectively sorts by
                    ' group and then unit.
                    Sql = "SELECT * FROM " & Integracao.BD_FatWin & ".`nf` WHERE `mesano_ref` = " & int_Ano & Format(int_Mes, "00") & " ORDER BY `mesano_ref` ASC, `grupo` ASC, `unid_id` ASC"
                    If Query_Consult(Sql, rst_Fatwin, True, True) = True Then
                        With rst_Fatwin
                            If .State = ADODB.ObjectStateEnum.adStateOpen Then
                                If .RecordCount > 0 Then
                                    ' A transaction is opened only when the month has rows, and
                                    ' the COMMIT after the month's loop closes it.
                                    Adodb_Connection.Execute("START TRANSACTION")

                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                                    While Not .EOF
                                        str_Cod_Classe_Sub = IIf(IsDBNull(.Fields("codclas").Value), "0000", .Fields("codclas").Value)
                                        ' For a null value IIf yields the string "0", which is
                                        ' converted to 0 when assigned to the Long.
                                        lng_ano_mes_ref = IIf(IsDBNull(.Fields("mesano_ref").Value), "0", .Fields("mesano_ref").Value)
                                        str_Id_Grupo_Tensao = IIf(IsDBNull(.Fields("grupo").Value), "B", .Fields("grupo").Value)

                                        ' Characters 3 and 4 of `ta` form the sub-group. For the
                                        ' null default "01B100" this gives "B1", which matches
                                        ' none of the sub-groups tested below.
                                        str_Sub_Grupo = Mid(IIf(IsDBNull(.Fields("ta").Value), "01B100", .Fields("ta").Value), 3, 2)

                                        str_Itensserv = IIf(IsDBNull(.Fields("itensserv").Value), "", .Fields("itensserv").Value)

                                        ' Any non-zero value sets the flag, and null counts as
                                        ' zero. The two flags below follow the same rule.
                                        bln_MarcBranca = IIf(IIf(IsDBNull(.Fields("tarifa_branca").Value), 0, .Fields("tarifa_branca").Value) = 0, False, True)

                                        bln_MarcParcCativo = IIf(IIf(IsDBNull(.Fields("parcialmente_cativo").Value), 0, .Fields("parcialmente_cativo").Value) = 0, False, True)

                                        bln_Reservado = IIf(IIf(IsDBNull(.Fields("irrigacao_aquicultura").Value), 0, .Fields("irrigacao_aquicultura").Value) = 0, False, True)

                                        ' Free-market status is derived only from the sub-group
                                        ' being "AL", not from a column of its own.
                                        bln_MarcLivre = IIf(str_Sub_Grupo = "AL", True, False)

                                        ' A null reading date becomes the string "1900-01-01",
                                        ' converted implicitly to Date. This and the next date are
                                        ' written as-is into the insert.
                                        dtt_Dt_Leit_Inicial = IIf(IsDBNull(.Fields("dataleitant").Value), "1900-01-01", .Fields("dataleitant").Value)
                                        dtt_Dt_Leit_Termino = IIf(IsDBNull(.Fields("dataleit").Value), "1900-01-01", .Fields("dataleit").Value)

                                        ' The class comes from a two-step lookup: the conversion
                                        ' table maps the source `codclas` (or "0000" when null) to
                                        ' a sub-class id, and that sub-class row then supplies its
                                        ' class id.
                                        dbl_Tipo_Classe_Sub = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_classe_sub`", "codigo_sgd = '" & Escapar_Texto_Sql(str_Cod_Classe_Sub) & "'", 1, True)
                                        dbl_Tipo_Classe = GetValorCampoTabela("id_tipo_classe", Integracao.BD_Falcon & ".`tipo_classe_sub`", "`id` = " & dbl_Tipo_Classe_Sub, 1, True)

                                        str_ZONA = IIf(IsDBNull(.Fields("zona").Value), "", .Fields("zona").Value)
                                        str_LIVRO = IIf(IsDBNull(.Fields("livro").Value), "", .Fields("livro").Value)
                                        str_CONTA = IIf(IsDBNull(.Fields("conta").Value), "", .Fields("conta").Value)

                                        ' Only "B" maps to voltage group 3. Every other value,
                                        ' including "A", maps to 2, and that id is part of the
                                        ' consumer-unit match below.
                                        dbl_Id_Grupo_Tensao = IIf(str_Id_Grupo_Tensao = "B", 3, 2)

                                        ' The consumer unit is identified by the zone/book/account
                                        ' triple plus the voltage group id. A bill with no
                                        ' matching unit yields a non-positive id and is skipped at
                                        ' the insert.
                                        dbl_id_Un_Consumidor = GetValorCampoTabela("id", Integracao.BD_Falcon & ".`un_consumidor`", "`zona` = '" & Escapar_Texto_Sql(str_ZONA) & "' AND `livro` = '" & Escapar_Texto_Sql(str_LIVRO) & "' AND `conta` = '" & Escapar_Texto_Sql(str_CONTA) & "' AND `id_grupo_tensao` = " & dbl_Id_Grupo_Tensao, 0, True)


                                        ' All measures are reset for every bill, so a branch that
                                        ' leaves a measure untouched writes 0 instead of the
                                        ' previous bill's value.
                                        dbl_Kwh_Ponta = 0
                                        dbl_Kwh_Intermediario = 0
                                        dbl_Kwh_Fora_Ponta = 0
                                        dbl_Kwh_Total = 0
                                        dbl_Uso_Kwh_Ponta = 0
                                        dbl_Uso_Kwh_Intermediario = 0
                                        dbl_Uso_Kwh_Fora_Ponta = 0
                                        dbl_Uso_Kwh_Total = 0
                                        dbl_Inj_Kwh_Ponta = 0
                                        dbl_Inj_Kwh_Intermediario = 0
                                        dbl_Inj_Kwh_Fora_Ponta = 0
                                        dbl_Inj_Kwh_Total = 0
                                        dbl_Kw_Ponta = 0
                                        dbl_Kw_Fora_Ponta = 0

                                        If str_Id_Grupo_Tensao = "B" Then
                                            ' On the white tariff, low-voltage bills get peak,
                                            ' intermediate and off-peak energy from three separate
                                            ' items. Otherwise the single consumption item goes to
                                            ' off-peak and injection is read from its own item.
                                            If bln_MarcBranca = True Then
                                                dbl_Kwh_Ponta = Fat_BuscaValorItem(str_Itensserv, "030201018")
                                                dbl_Kwh_Intermediario = Fat_BuscaValorItem(str_Itensserv, "030201028")
                                                dbl_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "030201038")

                                                dbl_Inj_Kwh_Ponta = 0
                                                dbl_Inj_Kwh_Intermediario = 0
                                                dbl_Inj_Kwh_Fora_Ponta = 0
                                            Else
                                                dbl_Kwh_Ponta = 0
                                                dbl_Kwh_Intermediario = 0
                                                dbl_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "030201008")

                                                dbl_Inj_Kwh_Ponta = 0
                                                dbl_Inj_Kwh_Intermediario = 0
                                                dbl_Inj_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302020996")
                                            End If
                                        Else
                                            If bln_MarcLivre = True Then
                                                ' For a partially captive free consumer, the captive
                                                ' energy is the billed amount minus the usage
                                                ' amount, e.g. 1000 billed peak and 300 usage give
                                                ' kwh_ponta 700.
                                                If bln_MarcParcCativo = True Then
                                                    dbl_Kwh_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010010")
                                                    dbl_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010011")
                                                    dbl_Uso_Kwh_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010060")
                                                    dbl_Uso_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010061")

                                                    dbl_Kwh_Ponta = dbl_Kwh_Ponta - dbl_Uso_Kwh_Ponta
                                                    dbl_Kwh_Fora_Ponta = dbl_Kwh_Fora_Ponta - dbl_Uso_Kwh_Fora_Ponta
                                                Else
                                                    ' A fully free consumer's billed amounts are
                                                    ' recorded only as usage, leaving captive energy at
                                                    ' zero.
                                                    dbl_Uso_Kwh_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010010")
                                                    dbl_Uso_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010011")
                                                    dbl_Kwh_Ponta = 0
                                                    dbl_Kwh_Fora_Ponta = 0
                                                End If
                                            Else
                                                dbl_Kwh_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010010")
                                                dbl_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010011")
                                                dbl_Uso_Kwh_Ponta = 0
                                                dbl_Uso_Kwh_Fora_Ponta = 0
                                            End If
                                            ' These four sub-groups have separate peak and
                                            ' off-peak demand items. Any other group-A bill gets a
                                            ' single demand item, stored as off-peak.
                                            If str_Sub_Grupo = "AA" Or str_Sub_Grupo = "AV" Or str_Sub_Grupo = "AL" Or str_Sub_Grupo = "AX" Then
                                                dbl_Kw_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010019")
                                                dbl_Kw_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010023")
                                            Else
                                                dbl_Kw_Ponta = 0
                                                dbl_Kw_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302010015")
                                            End If
                                            ' Injection for group A is read the same way whatever
                                            ' the free/captive case, with no intermediate period.
                                            dbl_Inj_Kwh_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302012010")
                                            dbl_Inj_Kwh_Intermediario = 0
                                            dbl_Inj_Kwh_Fora_Ponta = Fat_BuscaValorItem(str_Itensserv, "0302012011")
                                        End If
                                        If dbl_id_Un_Consumidor > 0 Then


                                            ' The totals are computed inline as the sum of the
                                            ' three period values, so kwh_total always equals
                                            ' ponta + intermediario + fora_ponta as written, e.g.
                                            ' 700 + 0 + 1200 = 1900. Numbers and dates go through
                                            ' the Set_*_MySql helpers, and flags are written as
                                            ' 1/0.
                                            Sql = "INSERT INTO " & Integracao.BD_Falcon & ".`un_consumidor_dft` SET  " & _
                                                                            " `ano_mes_referencia` = " & lng_ano_mes_ref & ", `id_un_consumidor` = " & dbl_id_Un_Consumidor & "," & _
                                                                            " `dt_leitura_inicial` = '" & Set_Date_MySql(dtt_Dt_Leit_Inicial, False) & "', `dt_leitura_termino` = '" & Set_Date_MySql(dtt_Dt_Leit_Termino, False) & "', `id_tipo_classe` = " & dbl_Tipo_Classe & ", `id_tipo_classe_sub` = " & dbl_Tipo_Classe_Sub & "," & _
                                                                            " `kwh_ponta` = " & Set_Double_MySql(dbl_Kwh_Ponta) & ", `kwh_intermediario` = " & Set_Double_MySql(dbl_Kwh_Intermediario) & ", `kwh_fora_ponta` = " & Set_Double_MySql(dbl_Kwh_Fora_Ponta) & ", `kwh_total` = " & Set_Double_MySql(dbl_Kwh_Ponta + dbl_Kwh_Intermediario + dbl_Kwh_Fora_Ponta) & "," & _
                                                                            " `uso_ponta` = " & Set_Double_MySql(dbl_Uso_Kwh_Ponta) & ", `uso_intermediario` = " & Set_Double_MySql(dbl_Uso_Kwh_Intermediario) & ", `uso_fora_ponta` = " & Set_Double_MySql(dbl_Uso_Kwh_Fora_Ponta) & ", `uso_total` = " & Set_Double_MySql(dbl_Uso_Kwh_Ponta + dbl_Uso_Kwh_Intermediario + dbl_Uso_Kwh_Fora_Ponta) & "," & _
                                                                            " `inj_ponta` = " & Set_Double_MySql(dbl_Inj_Kwh_Ponta) & ", `inj_intermediario` = " & Set_Double_MySql(dbl_Inj_Kwh_Intermediario) & ", `inj_fora_ponta` = " & Set_Double_MySql(dbl_Inj_Kwh_Fora_Ponta) & ", `inj_total` = " & Set_Double_MySql(dbl_Inj_Kwh_Ponta + dbl_Inj_Kwh_Intermediario + dbl_Inj_Kwh_Fora_Ponta) & "," & _
                                                                            " `kw_ponta` = " & Set_Double_MySql(dbl_Kw_Ponta) & ", `kw_fora_ponta` = " & Set_Double_MySql(dbl_Kw_Fora_Ponta) & ", " & _
                                                                            "`branca` = " & IIf(bln_MarcBranca = True, 1, 0) & _
                                                                            ", `livre` = " & IIf(bln_MarcLivre = True, 1, 0) & _
                                                                            ", `parcialmente_cativo` = " & IIf(bln_MarcParcCativo = True, 1, 0) & _
                                                                            ", `reservado` = " & IIf(bln_Reservado = True, 1, 0)


                                            Adodb_Connection.Execute(Sql)
                                        End If

                                        ' The recordset advances before the inner bar steps, and
                                        ' each bill moves the inner bar by one.
                                        .MoveNext()

                                        Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)
                                    End While

                                End If
                                ' Closing the recordset lets the same object be reopened by the
                                ' next month's query.
                                .Close()
                            End If
                        End With

                    End If

                    Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                    ' The month's inserts are committed here, so a later failure's ROLLBACK cannot
                    ' undo months that were already committed.
                    Adodb_Connection.Execute("COMMIT")
                Next

            Next
            ' The bar is resized to 2, one step for each of the two enrichment updates that
            ' follow.
            Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 2)

            ' This multi-table UPDATE copies the class acronym and description onto every loaded
            ' row whose class id exists in tipo_classe. Rows with no matching id keep whatever
            ' those columns already held.
            Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dft` `a`, " & Integracao.BD_Falcon & ".`tipo_classe` `b` SET   `a`.`sg_tipo_classe` = `b`.`sigla`, `a`.`ds_tipo_classe` = `b`.`descricao` " & _
                "WHERE `a`.`id_tipo_classe` = `b`.`id` "
            Adodb_Connection.Execute(Sql)

            Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

            ' This does the same for the sub-class, matching on id_tipo_classe_sub. It is
            ' independent of the class update above.
            Sql = "UPDATE " & Integracao.BD_Falcon & ".`un_consumidor_dft` `a`, " & Integracao.BD_Falcon & ".`tipo_classe_sub` `b` SET   `a`.`sg_tipo_classe_sub` = `b`.`sigla`, `a`.`ds_tipo_classe_sub` = `b`.`descricao` " & _
                "WHERE `a`.`id_tipo_classe_sub` = `b`.`id` "
            Adodb_Connection.Execute(Sql)

            Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

            MsgBox("OK")

        Catch ex As Exception
            ' ROLLBACK reaches only the work since the last START TRANSACTION, i.e. the month
            ' being loaded when the error occurred. The earlier DELETE and committed months
            ' remain.
            Adodb_Connection.Execute("ROLLBACK")

            MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Dropping the reference on every exit path releases the recordset object, whether the
            ' load finished or failed.
            rst_Fatwin = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Prepares a value for use inside single-quoted MySQL literals by doubling backslashes and
    ''' single quotes, e.g. O'Neil\A becomes O''Neil\\A. Nothing gives an empty string rather than
    ''' an error.
    ''' </summary>
    Private Function Escapar_Texto_Sql(ByVal str_Valor As String) As String
        If str_Valor Is Nothing Then Return ""
        Return Replace(Replace(str_Valor, "\", "\\"), "'", "''")
    End Function
#End Region

End Class
