' Copies two lookup tables from the Oracle schema E2 into the application database: pole
' characteristics from CARACPOSTES and structures from ESTRUTURAS. Both functions open the Oracle
' connection, load every source row into an ADODB recordset, then run one INSERT per row inside a
' single START TRANSACTION/COMMIT on Adodb_Connection, advancing the progress bar and posting
' messages to the warnings box. Any exception reports the latest provider error, rolls back and
' returns False, and Finally closes the Oracle connection on every path. Option Strict Off is
' needed for the implicit Object-to-Double and String-to-Integer conversions of field values.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports ADODB


Imports Falcon_Cad.ModConversao
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.Clas_Relatorio

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Clas_Arquivo
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao


#Region "Dados Básicos"

    'CARACTERÏSTICAS DO PONTO NOTÀVEL
    Function Importa_Caracteristicas_Poste_Outros(ByRef txt_avisos As TextBox,
                                                  ByRef Barra_Progresso As ToolStripProgressBar,
                                                  ByRef Percentural As ToolStripStatusLabel,
                                                  ByRef Informativo As ToolStripStatusLabel) As Boolean

        '/// inicializo variáveis
        Dim Retorno As Boolean = True

        ' The source key IDCARACPOSTES is written both as the new sigla and as id_antigo_sigla,
        ' which is the column later used to detect rows already imported.
        Dim str_sigla As String = ""
        Dim str_descricao As String = ""

        ' Raw BDGD codes as read from Oracle; a null field becomes an empty string before it is
        ' translated.
        Dim str_id_tipo As String = ""
        Dim str_id_material As String = ""
        Dim str_id_altura As String = ""
        Dim str_id_esforco As String = ""

        ' Translated ids. Each one is concatenated straight into the INSERT, so after conversion
        ' each must be a number.
        Dim dbl_id_material As Double = 0
        Dim dbl_id_tipo As Double = 0
        Dim dbl_id_material_2 As Double = 0
        Dim dbl_id_altura As Double = 0
        Dim dbl_id_esforco As Double = 0

        Dim SQL As String = ""

        ' The recordset is filled by Query_Consult_Oracle and released in Finally, whether or not
        ' it was opened.
        Dim Rst_Dados As Recordset = New RecordsetClass

        Try

            Seta_Avisos(txt_avisos, "Importando caracteristicas do ponto notável")

            ' DISTINCT drops only rows that are identical in every selected column, so two rows
            ' sharing an IDCARACPOSTES can still both arrive; the duplicate check below keeps
            ' whichever comes first.
            SQL = "SELECT DISTINCT"
            SQL += "  C.IDCARACPOSTES"
            SQL += ", C.DESCRICAO"
            SQL += ", C.IDEST_BDGD10"
            SQL += ", C.IDMAT_BDGD10"
            SQL += ", C.IDALTURA_BDGD10"
            SQL += ", C.IDESF_BDGD10"
            SQL += ", C.IDMATERIAL"
            SQL += " FROM E2.CARACPOSTES C"
            ' The ascending key order makes the inserts, and the progress count, follow
            ' IDCARACPOSTES.
            SQL += " ORDER BY C.IDCARACPOSTES ASC"

            '/// abre conexao com os dados
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then
                '/// consulta os dados
                If Query_Consult_Oracle(SQL, Rst_Dados, False, True) Then
                    '/// caso encontre registros
                    With Rst_Dados
                        ' If the query returned no open recordset, nothing is written, no message
                        ' is shown, and Retorno keeps its initial True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                ' The first call passes the total row count; each later call in
                                ' the loop passes 1 to advance by one row.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                'inicia a transcação
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' All inserts for this table share one transaction, so a failure
                                ' on any row rolls back the rows already inserted in this run.
                                While Not .EOF
                                    str_sigla = IIf(IsDBNull(.Fields("IDCARACPOSTES").Value), "", .Fields("IDCARACPOSTES").Value)
                                    str_descricao = IIf(IsDBNull(.Fields("DESCRICAO").Value), "", .Fields("DESCRICAO").Value)

                                    str_id_tipo = IIf(IsDBNull(.Fields("IDEST_BDGD10").Value), "", .Fields("IDEST_BDGD10").Value)
                                    str_id_material = IIf(IsDBNull(.Fields("IDMAT_BDGD10").Value), "", .Fields("IDMAT_BDGD10").Value)
                                    str_id_altura = IIf(IsDBNull(.Fields("IDALTURA_BDGD10").Value), "", .Fields("IDALTURA_BDGD10").Value)
                                    str_id_esforco = IIf(IsDBNull(.Fields("IDESF_BDGD10").Value), "", .Fields("IDESF_BDGD10").Value)

                                    ' A null IDMATERIAL becomes "0", which Option Strict Off turns
                                    ' into 0. The value is then converted, and only a converted id
                                    ' above 0 is written; 0 or less becomes NULL in the insert.
                                    dbl_id_material = IIf(IsDBNull(.Fields("IDMATERIAL").Value), "0", .Fields("IDMATERIAL").Value)
                                    dbl_id_material = Get_Conversao_Material_Almox(dbl_id_material)

                                    ' Each BDGD code is looked up in its own conversion subtable,
                                    ' named by the first argument. An empty code from a null field
                                    ' is still passed through.
                                    dbl_id_tipo = Get_Sub_Tabelas_Conversao("estrutura_tipo", str_id_tipo, 1)
                                    dbl_id_material_2 = Get_Sub_Tabelas_Conversao("estrutura_material", str_id_material, 1)
                                    dbl_id_altura = Get_Sub_Tabelas_Conversao("estrutura_altura", str_id_altura, 1)
                                    dbl_id_esforco = Get_Sub_Tabelas_Conversao("estrutura_esforco", str_id_esforco, 1)

                                    '/// caso a caracterísica já tenha sido registrada antes não registra novamente
                                    If Not VerificaRegistroTabela("id", Integracao.BD_Falcon & "." & CO_Table_Caracteristica,
                                                                  "id_antigo_sigla = '" & Set_String_MySql(str_sigla, False) & "'") Then

                                        '/// cria o sql
                                        SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Caracteristica & " (`sigla`, `descricao`, `id_antigo_sigla`, `id_antigo_descricao`, `id_estrutura_tipo`, `id_estrutura_material`, `id_estrutura_altura`, `id_estrutura_esforco`, `id_material_almox`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES"
                                        ' Strings go through Set_String_MySql before being quoted.
                                        ' The 9 values here, plus padrao 0, ativo 1 and the
                                        ' timestamp, fill 12 of the 15 listed columns.
                                        SQL &= "('" & Set_String_MySql(str_sigla, False) & "','" & Set_String_MySql(str_descricao, False) & "','" & Set_String_MySql(str_sigla, False) & "','" & Set_String_MySql(str_descricao, False) & "'," & dbl_id_tipo & "," & dbl_id_material_2 & "," & dbl_id_altura & "," & dbl_id_esforco & "," & IIf(dbl_id_material > 0, dbl_id_material, "NULL") & ","
                                        SQL &= "0,1,CURRENT_TIMESTAMP()"
                                        ' The text appended after CURRENT_TIMESTAMP() has to
                                        ' supply the three remaining user columns (id_usuario,
                                        ' ds_usuario, data_hora_usuario), including the comma that
                                        ' separates them from the timestamp.
                                        SQL &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                        '/// grava resultado
                                        Adodb_Connection.Execute(SQL)

                                    End If

                                    '/// incrementa avanço de progresso
                                    .MoveNext()

                                    ' This runs for every row, skipped or inserted, so the bar
                                    ' reaches the full record count.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                End While

                                'comita a transacao
                                Adodb_Connection.Execute("COMMIT")

                                ' The success message is posted only after COMMIT has run without
                                ' an exception.
                                Seta_Avisos(txt_avisos, "[OK] Importação das características do ponto notável finaliza.")
                                Retorno = True
                            Else
                                ' An open but empty recordset counts as a failure here, unlike the
                                ' structure import, which returns True in that case.
                                Seta_Avisos(txt_avisos, "Não foi possível encontrar nenhuma características do ponto notável.")
                                Retorno = False
                            End If
                            ' Close is only reached when the recordset is open; a recordset that
                            ' was never opened is just released in Finally.
                            .Close()
                        End If
                    End With
                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Retorno = False
                End If
            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Retorno = False
            End If

            ' Disconnect_Oracle in Finally still runs after this Return.
            Return Retorno

        Catch ex As Exception

            ' The Oracle error collection is checked first, then the destination connection's, and
            ' only then the .NET message. The SQL text shown is whichever statement was built
            ' last, so for a failing insert it shows that row's statement.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
            End If

            'cancela a transacao
            Adodb_Connection.Execute("ROLLBACK")

            ' The rollback runs before False is returned, so a failed run leaves no partial
            ' inserts from this transaction.
            Return False
        Finally

            'limpo objetos
            Rst_Dados = Nothing

            'encerra conexão
            Disconnect_Oracle()

        End Try

    End Function

    'PONTO NOTÀVEL
    Function Importa_Pn_Estruturas(ByRef txt_avisos As TextBox,
                                   ByRef Barra_Progresso As ToolStripProgressBar,
                                   ByRef Percentural As ToolStripStatusLabel,
                                   ByRef Informativo As ToolStripStatusLabel) As Boolean

        '/// inicializo variáveis
        Dim Retorno As Boolean = True
        ' Despite the str_ prefix, str_Tipo is an Integer, so the TIPO value is converted
        ' numerically on assignment.
        Dim str_Sigla As String = String.Empty
        Dim str_Tipo As Integer = 0
        Dim str_descricao As String = String.Empty
        Dim str_Status As String = String.Empty

        ' The group and subgroup id, sigla and description are copied into each structure row
        ' rather than only referenced by id.
        Dim dbl_id_pn_grupo_estruturas As Double = 0
        Dim sg_id_pn_grupo_estruturas As String = String.Empty
        Dim ds_id_pn_grupo_estruturas As String = String.Empty
        Dim dbl_id_pn_subgrupo_estruturas As Double = 0
        Dim sg_id_pn_subgrupo_estruturas As String = String.Empty
        Dim ds_id_pn_subgrupo_estruturas As String = String.Empty

        ' As in the characteristic import, the recordset is released in Finally.
        Dim Rst_Dados As Recordset = New RecordsetClass
        Dim SQL As String = String.Empty

        Try

            ' Unlike the characteristic import, no existence check is made here, so every source
            ' row produces an INSERT on each run.
            Seta_Avisos(txt_avisos, "Importando pn_estruturas")

            '/// listo as pn_estruturas
            SQL = "SELECT DISTINCT   IDESTRUTURA, DESCRICAO, TIPO, ATIVO FROM E2.ESTRUTURAS"

            '/// abre conexao com os dados
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                '/// consulta os dados
                If Query_Consult_Oracle(SQL, Rst_Dados, False, True) Then

                    '/// caso encontre registros
                    With Rst_Dados

                        ' An open recordset with no rows skips the loop with no message, and the
                        ' function returns True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            If .RecordCount > 0 Then

                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)

                                'inicia a transcação
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' Each iteration builds and runs exactly one INSERT, so the
                                ' inserted row count equals the source row count.
                                While Not .EOF

                                    '/// pego o campo de situação
                                    str_Sigla = IIf(IsDBNull(.Fields("IDESTRUTURA").Value), "", .Fields("IDESTRUTURA").Value)
                                    str_descricao = IIf(IsDBNull(.Fields("DESCRICAO").Value), "", .Fields("DESCRICAO").Value)
                                    ' A null ATIVO defaults to "S", which is written as active.
                                    str_Status = IIf(IsDBNull(.Fields("ATIVO").Value), "S", .Fields("ATIVO").Value)

                                    ' A null TIPO becomes "1" and is converted to 1. A non-numeric
                                    ' TIPO raises a cast exception, which is handled by the Catch
                                    ' block and rolls back the whole import.
                                    str_Tipo = IIf(IsDBNull(.Fields("TIPO").Value), "1", .Fields("TIPO").Value)

                                    ' TIPO values 1 to 4 map to the subgroup with the same id, and
                                    ' any other value falls into subgroup 5. For example, TIPO 7
                                    ' or 0 gives subgroup 5, and a null TIPO gives subgroup 1.
                                    Select Case str_Tipo
                                        Case 1
                                            dbl_id_pn_subgrupo_estruturas = 1
                                        Case 2
                                            dbl_id_pn_subgrupo_estruturas = 2
                                        Case 3
                                            dbl_id_pn_subgrupo_estruturas = 3
                                        Case 4
                                            dbl_id_pn_subgrupo_estruturas = 4
                                        Case Else
                                            dbl_id_pn_subgrupo_estruturas = 5
                                    End Select

                                    ' Five separate lookups read the same subgroup row, keyed by
                                    ' id, for its sigla, description and owning group. The
                                    ' defaults ("" or 0) apply when no value is found.
                                    sg_id_pn_subgrupo_estruturas = GetValorCampoTabela("sigla", CO_Table_Pn_Subgrupo_Estruturas, "id = " & dbl_id_pn_subgrupo_estruturas, "", False)
                                    ds_id_pn_subgrupo_estruturas = GetValorCampoTabela("descricao", CO_Table_Pn_Subgrupo_Estruturas, "id = " & dbl_id_pn_subgrupo_estruturas, "", False)

                                    ' If the subgroup row gives no group id, the default 0 is
                                    ' used, and the insert then writes NULL for
                                    ' id_pn_grupo_estruturas.
                                    dbl_id_pn_grupo_estruturas = GetValorCampoTabela("id_pn_grupo_estruturas", CO_Table_Pn_Subgrupo_Estruturas, "id = " & dbl_id_pn_subgrupo_estruturas, 0, False)
                                    sg_id_pn_grupo_estruturas = GetValorCampoTabela("sg_pn_grupo_estruturas", CO_Table_Pn_Subgrupo_Estruturas, "id = " & dbl_id_pn_subgrupo_estruturas, "", False)
                                    ds_id_pn_grupo_estruturas = GetValorCampoTabela("ds_pn_grupo_estruturas", CO_Table_Pn_Subgrupo_Estruturas, "id = " & dbl_id_pn_subgrupo_estruturas, "", False)

                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Pn_Estruturas &
                                    "( `sigla`,`descricao`, " &
                                    "`id_pn_grupo_estruturas`,`sg_pn_grupo_estruturas`,`ds_pn_grupo_estruturas`, " &
                                    "`id_pn_subgrupo_estruturas`,`sg_pn_subgrupo_estruturas`,`ds_pn_subgrupo_estruturas`, " &
                                    "`padrao`,`ativo`,`dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) " &
                                    "VALUES" &
                                    "(  '" & Set_String_MySql(str_Sigla, True) & "', " &
                                       "'" & Set_String_MySql(str_descricao, True) & "',  " &
                                       "" & IIf(dbl_id_pn_grupo_estruturas > 0, dbl_id_pn_grupo_estruturas, "NULL") & ",  " &
                                       "" & Set_String_MySql_Id(dbl_id_pn_grupo_estruturas, sg_id_pn_grupo_estruturas, True) & ",  " &
                                       "" & Set_String_MySql_Id(dbl_id_pn_grupo_estruturas, ds_id_pn_grupo_estruturas, True) & ",  " &
                                       "" & IIf(dbl_id_pn_subgrupo_estruturas > 0, dbl_id_pn_subgrupo_estruturas, "NULL") & ",  " &
                                       "" & Set_String_MySql_Id(dbl_id_pn_subgrupo_estruturas, sg_id_pn_subgrupo_estruturas, True) & ",  " &
                                       "" & Set_String_MySql_Id(dbl_id_pn_subgrupo_estruturas, ds_id_pn_subgrupo_estruturas, True) & ",  0" &
                                        ",  " &
                                       IIf(str_Status = "S", 1, 0) & ", CURRENT_TIMESTAMP()"

                                    ' After padrao 0, ativo and the timestamp, 11 of the 14 listed
                                    ' columns are filled; the appended user text supplies the last
                                    ' three.
                                    SQL &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    '/// grava resultado
                                    Adodb_Connection.Execute(SQL)

                                    '/// incrementa avanço de progresso
                                    .MoveNext()

                                    ' The bar advances once per source row, after MoveNext.
                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)

                                End While

                                'comita a transacao
                                Adodb_Connection.Execute("COMMIT")

                                ' The success message and Retorno = True are set only after COMMIT
                                ' has completed.
                                Seta_Avisos(txt_avisos, "[OK] Importação pn_estruturas finalizada.")
                                Retorno = True

                            End If

                            ' Close runs whether or not any rows were found, as long as the
                            ' recordset was open.
                            .Close()

                        End If

                    End With

                Else
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    Retorno = False
                End If

            Else
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                Retorno = False
            End If

            ' The Oracle connection is closed in Finally after this Return.
            Return Retorno

        Catch ex As Exception

            ' The errors are checked in the same order as in the characteristic import: the Oracle
            ' provider's latest error first, then the destination connection's, then the exception
            ' message, each followed by the last SQL built.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
            ElseIf Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
            End If

            'cancela a transacao
            Adodb_Connection.Execute("ROLLBACK")

            ' False is returned only after the rollback, so a failed run leaves no partial inserts
            ' from this transaction.
            Return False
        Finally

            ' Both this release and Disconnect_Oracle run on success, on failure and on an early
            ' Return.
            Rst_Dados = Nothing

            'encerra conexão
            Disconnect_Oracle()

        End Try

    End Function

#End Region

End Module
