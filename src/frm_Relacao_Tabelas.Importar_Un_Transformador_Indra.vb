' Copies transformer units from the Oracle tables UTRANSFORMADORA_LT and REDEPRIMARIA_LT into the
' MySQL table un_transformador and its two detail tables un_transformador_del and
' un_transformador_dlo. Each source row has its codes translated to local ids through the
' conversao_nss tables, and is then written as one main row plus two detail rows that reuse the
' main row's id. After the loop, joined UPDATEs copy sigla, descricao or valor from the lookup
' tables into the denormalised columns of all three tables. The deletes, inserts and updates share
' one MySQL transaction that is committed at the end or rolled back on any exception. Texto_SQL
' escapes every text value placed inside a quoted literal.
Imports Falcon_Cad.Base_Cadastros.Widgets
Imports Falcon_Cad.Base_Conexoes
Imports Falcon_Cad.Base_Rede
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys

Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

#Region "Integração Via Tabelas Oracle"
    ''' <summary>
    ''' chk_Novas picks the mode. Unchecked, the three tables are emptied and every source row is
    ''' inserted. Checked, existing rows stay and a source row is inserted only when its NUMID is
    ''' not yet stored in id_antigo. Oracle is always disconnected in the Finally. The MySQL
    ''' connection Adodb_Connection stays open, since it is not opened here.
    ''' </summary>
    Private Sub Importar_Un_Transformador_Indra()

        Dim _SQL As String = ""
        ' Filled by Query_Consult_Oracle, walked in the With block, closed after the loop and
        ' released in the Finally.
        Dim _Rst As New ADODB.Recordset

        ' Decides per source row whether the three inserts run. In full import it is set to True
        ' on every pass.
        Dim _Novo As Boolean = True

        ' Tabela Un_Transformador
        Dim _Id_Registro As Double = 0

        ' The un_transformador values for the current row. They are reassigned on each pass and
        ' never cleared, so each one must be set before the INSERT reads it.
        Dim _Instalacao As String = ""
        Dim _Descricao As String = ""
        Dim _Id_Tipo_Unidade As Double = 0
        Dim _Id_Tipo_Transformador As Double = 0
        Dim _Id_Tipo_Unidade_Transformador As Double = 0
        Dim _Id_Tipo_Posto As Double = 0
        Dim _Id_Tipo_Configuracao As Double = 0
        Dim _Id_Situacao As Double = 0
        ' Nothing gives a DateTime its default value, midnight of 1 January of year 1. The loop
        ' replaces it before every use.
        Dim _Dt_Instalacao As DateTime = Nothing
        Dim _Indice_Termico As Double = 0
        Dim _Vl_R_At_Primaria As Double = 0
        Dim _Vl_R_At_Secundaria As Double = 0
        Dim _Vl_X_At_Primaria As Double = 0
        Dim _Vl_X_At_Secundaria As Double = 0
        Dim _Banco_Transformador As Boolean = False
        Dim _Mrt As Boolean = False
        Dim _Nox As Double = 0
        Dim _Noy As Double = 0
        Dim _Dt_Cadastro As DateTime = Nothing
        Dim _Id_Registro_Antigo As Double = 0

        ' Tabela Un_Transformador_del
        Dim _Id_Tipo_Ligacao_Interna As Double = 0
        ' Detail values for un_transformador_del, each an id_falcon read from a conversao_nss
        ' table.
        Dim _Id_Fase_Primaria As Double = 0
        Dim _Id_Tipo_Corrente As Double = 0
        Dim _Id_Capacidade_Elo_Fusivel As Double = 0
        Dim _Id_Interrupcao_Assimetrica As Double = 0
        Dim _Id_Potencia_Nominal As Double = 0

        ' Tabela Un_Transformador_dlo
        Dim _Id_Distribuidora As Double = 44
        ' Distribuidora, conjunto and subestacao have constant ids for the whole run. Their sigla
        ' and descricao are read once here, so every dlo row gets the same strings. These calls
        ' run before the Try, so an exception from them reaches the caller without the ROLLBACK or
        ' the error box.
        Dim _Sg_Distribuidora As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`distribuidora`", "id = " & _Id_Distribuidora, "", True)
        Dim _Ds_Distribuidora As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`distribuidora`", "id = " & _Id_Distribuidora, "", True)

        Dim _Id_Conjunto_Eletrico As Double = 1
        Dim _Sg_Conjunto_Eletrico As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & _Id_Conjunto_Eletrico, "", True)
        Dim _Ds_Conjunto_Eletrico As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & _Id_Conjunto_Eletrico, "", True)

        Dim _Id_Subestacao As Double = 1
        Dim _Sg_Subestacao As String = GetValorCampoTabela("sigla", Integracao.BD_Falcon & ".`subestacao`", "id = " & _Id_Conjunto_Eletrico, "", True)
        Dim _Ds_Subestacao As String = GetValorCampoTabela("descricao", Integracao.BD_Falcon & ".`subestacao`", "id = " & _Id_Conjunto_Eletrico, "", True)

        ' Looked up again for every source row before the dlo insert.
        Dim _Id_Alimentador As Double = 0
        Dim _Id_Proprietario As Double = 0
        Dim _Id_Regiao As Double = 0

        ' Campos para o laço
        Dim _Idr_Instalacao As String = ""
        ' Raw source values of the current row, with DBNull already replaced by a default.
        Dim _Idr_TipoUTC As String = ""
        Dim _Idr_TipoUnidade As String = ""
        Dim _Idr_Posto As String = ""
        Dim _Idr_Config As String = ""
        Dim _Idr_Estado As String = ""
        Dim _Idr_Dt_Instalacao As DateTime = Nothing
        Dim _Idr_Indice_termico As Double = 0
        Dim _Idr_R_At_Primaria As Double = 0
        Dim _Idr_R_At_Secundaria As Double = 0
        Dim _Idr_X_At_Primaria As Double = 0
        Dim _Idr_X_At_Secundaria As Double = 0
        Dim _Idr_Banco_Trafo As String = ""
        Dim _Idr_Nox As Double = 0
        Dim _Idr_Noy As Double = 0
        Dim _Idr_NumID As String = ""
        Dim _Idr_Id_Trafo_Ligacao As String = ""
        Dim _Idr_Fase As String = ""
        Dim _Idr_Capac_Chave As Double = 0
        Dim _Idr_Capac_Elo As String = ""
        Dim _Idr_Cia As Double = 0
        Dim _Idr_Potencia_Nominal As Double = 0
        Dim _Idr_Proprietario As String = ""
        Dim _Idr_Localizacao As String = ""
        Dim _Idr_Alimentador As String = ""

        ' Importa as unidades transformadoras
        Try

            ' The LEFT JOIN keeps units with no REDEPRIMARIA_LT row; for those, ALIMENTADOR is
            ' null and becomes "000" in the loop. A unit matched by several REDEPRIMARIA_LT rows
            ' comes back once per match. Ordering by INSTALACAO fixes the insert order, and with
            ' it the order in which new ids are handed out. The schema is Oracle_User_Name in
            ' upper case.
            _SQL = "SELECT U.INSTALACAO,U.TIPOUTC,U.LOCALIZACAO,U.TIPOUNIDADE,U.POSTO,U.PROPRIETARIO,U.NOX,U.NOY,U.KVAN," &
                       "U.INDICE_TERMICO,U.FASES,U.QTDFASES,U.CONFIG,U.ESTADO,U.CAPAC_CHV,U.CAPAC_ELO,U.CIA,U.BANCO_TRAFO," &
                       "U.TRAFOS_LIGACAOID,U.R_ATERR_PRIM,U.R_ATERR_SEC,U.X_ATERR_PRIM,U.X_ATERR_SEC,U.DATA_INSTALACAO, " &
                       "u.NUMID, R.ALIMENTADOR " &
                       " FROM " & Oracle_User_Name.ToUpper & ".UTRANSFORMADORA_LT U " &
                       "LEFT JOIN " & Oracle_User_Name.ToUpper & ".REDEPRIMARIA_LT R ON(R.UTRANSFORMADORA = U.INSTALACAO) " &
                       "ORDER BY U.INSTALACAO ASC"

            ' If the connection or the query returns False, no MySQL statement runs and no message
            ' is shown. The Finally still disconnects Oracle.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(_SQL, _Rst, False, True) Then

                    With _Rst

                        ' If the recordset is not open, the deletes, the loop, the updates, the
                        ' COMMIT and the Close are all skipped.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then

                            ' With no rows nothing is deleted, so a full import against an empty
                            ' source leaves the local data as it was. ADO reports a RecordCount of
                            ' -1 when the cursor cannot count rows, and that value also skips this
                            ' block.
                            If .RecordCount > 0 Then

                                ' Se importação total
                                If Not chk_Novas.Checked Then

                                    ' Full import only. In new-only mode the counter keeps running
                                    ' from its current value.
                                    _SQL = "ALTER TABLE " & Integracao.BD_Falcon & ".`un_transformador` AUTO_INCREMENT = 1"
                                    ' This must stay ahead of START TRANSACTION, because in MySQL
                                    ' an ALTER TABLE ends any open transaction with an implicit
                                    ' commit. The table still holds its rows here, so the counter
                                    ' goes back to 1 only when the table is already empty.
                                    Adodb_Connection.Execute(_SQL)

                                End If

                                ' The transaction covers the deletes, the inserts and the name
                                ' updates, so the ROLLBACK in the Catch brings the cleared rows
                                ' back.
                                Adodb_Connection.Execute("START TRANSACTION")

                                ' Same check as above, now inside the transaction. The two detail
                                ' tables, whose rows share the main row's id, are cleared before
                                ' un_transformador.
                                If Not chk_Novas.Checked Then

                                    'Limpa dos registros
                                    _SQL = "DELETE FROM " & Integracao.BD_Falcon & ".`un_transformador_del`"
                                    Adodb_Connection.Execute(_SQL)

                                    _SQL = "DELETE FROM " & Integracao.BD_Falcon & ".`un_transformador_dlo`"
                                    Adodb_Connection.Execute(_SQL)

                                    _SQL = "DELETE FROM " & Integracao.BD_Falcon & ".`un_transformador`"
                                    Adodb_Connection.Execute(_SQL)

                                End If

                                '-----------------------------------
                                ' Laço de inserção
                                Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)

                                ' MoveNext and the progress step sit outside the _Novo branch, so
                                ' skipped rows also advance the cursor and the bar.
                                Do While Not .EOF

                                    ' Each DBNull is replaced by a default: text columns get an
                                    ' empty string, numeric ones "0", the date "1900-01-01",
                                    ' ALIMENTADOR "000".
                                    _Idr_Instalacao = IIf(IsDBNull(.Fields("INSTALACAO").Value) = True, "", .Fields("INSTALACAO").Value)
                                    _Idr_TipoUTC = IIf(IsDBNull(.Fields("TIPOUTC").Value) = True, "", .Fields("TIPOUTC").Value)
                                    _Idr_TipoUnidade = IIf(IsDBNull(.Fields("TIPOUNIDADE").Value) = True, "", .Fields("TIPOUNIDADE").Value)
                                    _Idr_Posto = IIf(IsDBNull(.Fields("POSTO").Value) = True, "", .Fields("POSTO").Value)
                                    _Idr_Config = IIf(IsDBNull(.Fields("CONFIG").Value) = True, "", .Fields("CONFIG").Value)
                                    _Idr_Estado = IIf(IsDBNull(.Fields("ESTADO").Value) = True, "", .Fields("ESTADO").Value)
                                    ' The string defaults are converted implicitly to the Double
                                    ' or DateTime target, so "0" becomes 0.0 and "1900-01-01"
                                    ' becomes that date. A source value that cannot be converted
                                    ' throws, which rolls back the whole run through the Catch.
                                    _Idr_Dt_Instalacao = IIf(IsDBNull(.Fields("DATA_INSTALACAO").Value) = True, "1900-01-01", .Fields("DATA_INSTALACAO").Value)
                                    _Idr_Indice_termico = IIf(IsDBNull(.Fields("INDICE_TERMICO").Value) = True, "0", .Fields("INDICE_TERMICO").Value)
                                    _Idr_R_At_Primaria = IIf(IsDBNull(.Fields("R_ATERR_PRIM").Value) = True, "0", .Fields("R_ATERR_PRIM").Value)
                                    _Idr_R_At_Secundaria = IIf(IsDBNull(.Fields("R_ATERR_SEC").Value) = True, "0", .Fields("R_ATERR_SEC").Value)
                                    _Idr_X_At_Primaria = IIf(IsDBNull(.Fields("X_ATERR_PRIM").Value) = True, "0", .Fields("X_ATERR_PRIM").Value)
                                    _Idr_X_At_Secundaria = IIf(IsDBNull(.Fields("X_ATERR_SEC").Value) = True, "0", .Fields("X_ATERR_SEC").Value)
                                    _Idr_Banco_Trafo = IIf(IsDBNull(.Fields("BANCO_TRAFO").Value) = True, "", .Fields("BANCO_TRAFO").Value)
                                    _Idr_Nox = IIf(IsDBNull(.Fields("NOX").Value) = True, "0", .Fields("NOX").Value)
                                    _Idr_Noy = IIf(IsDBNull(.Fields("NOY").Value) = True, "0", .Fields("NOY").Value)
                                    ' Kept as text so the IsNumeric test can turn a value such as
                                    ' "A12" into 0 instead of throwing.
                                    _Idr_NumID = IIf(IsDBNull(.Fields("NUMID").Value) = True, "0", .Fields("NUMID").Value)
                                    _Idr_Id_Trafo_Ligacao = IIf(IsDBNull(.Fields("TRAFOS_LIGACAOID").Value) = True, "", .Fields("TRAFOS_LIGACAOID").Value)
                                    _Idr_Fase = IIf(IsDBNull(.Fields("FASES").Value) = True, "", .Fields("FASES").Value)
                                    _Idr_Capac_Chave = IIf(IsDBNull(.Fields("CAPAC_CHV").Value) = True, "0", .Fields("CAPAC_CHV").Value)
                                    ' CAPAC_ELO is held as a String, so a null becomes the text
                                    ' "0" and is matched as codigo_sgd = '0'. CAPAC_CHV, CIA and
                                    ' KVAN are Doubles and are matched numerically.
                                    _Idr_Capac_Elo = IIf(IsDBNull(.Fields("CAPAC_ELO").Value) = True, "0", .Fields("CAPAC_ELO").Value)
                                    _Idr_Cia = IIf(IsDBNull(.Fields("CIA").Value) = True, "0", .Fields("CIA").Value)
                                    _Idr_Potencia_Nominal = IIf(IsDBNull(.Fields("KVAN").Value) = True, "0", .Fields("KVAN").Value)
                                    _Idr_Proprietario = IIf(IsDBNull(.Fields("PROPRIETARIO").Value) = True, "", .Fields("PROPRIETARIO").Value)
                                    _Idr_Localizacao = IIf(IsDBNull(.Fields("LOCALIZACAO").Value) = True, "", .Fields("LOCALIZACAO").Value)
                                    ' "000" is then looked up as an ordinary code in
                                    ' conversao_nss.alimentador.
                                    _Idr_Alimentador = IIf(IsDBNull(.Fields("ALIMENTADOR").Value) = True, "000", .Fields("ALIMENTADOR").Value)

                                    ' Tabela Un_Transformador

                                    ' Variaveis para a tabela Un_Transformador
                                    '------------------------------------------
                                    _Instalacao = _Idr_Instalacao
                                    ' Every imported unit gets this same fixed id_tipo_unidade,
                                    ' whatever the source columns hold.
                                    _Id_Tipo_Unidade = 39

                                    ' Each lookup matches codigo_sgd as a quoted string after
                                    ' Texto_SQL escaping, so an empty source code is searched as
                                    ' ''. Every row costs one query per lookup, fourteen in all.
                                    _Id_Tipo_Transformador = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_transformador`", "codigo_sgd = '" & Texto_SQL(_Idr_TipoUTC) & "'", 1, True)
                                    _Id_Tipo_Unidade_Transformador = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_unidade_transformador`", "codigo_sgd = '" & Texto_SQL(_Idr_TipoUnidade) & "'", 1, True)
                                    _Id_Tipo_Posto = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_posto_transformacao`", "codigo_sgd = '" & Texto_SQL(_Idr_Posto) & "'", 1, True)
                                    _Id_Tipo_Configuracao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_configuracao_circuito`", "codigo_sgd = '" & Texto_SQL(_Idr_Config) & "'", 1, True)
                                    _Id_Situacao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`situacao_un_transformador`", "codigo_sgd = '" & Texto_SQL(_Idr_Estado) & "'", 1, True)

                                    _Dt_Instalacao = _Idr_Dt_Instalacao
                                    _Indice_Termico = _Idr_Indice_termico
                                    _Vl_R_At_Primaria = _Idr_R_At_Primaria
                                    _Vl_R_At_Secundaria = _Idr_R_At_Secundaria
                                    _Vl_X_At_Primaria = _Idr_X_At_Primaria
                                    _Vl_X_At_Secundaria = _Idr_X_At_Secundaria
                                    ' Only the exact text "S" gives True. "s", "N" or an empty
                                    ' string give False. The 1 or 0 from IIf is converted to
                                    ' Boolean.
                                    _Banco_Transformador = IIf(_Idr_Banco_Trafo = "S", 1, 0)
                                    ' mrt is written as 0 for every imported row.
                                    _Mrt = 0
                                    _Nox = _Idr_Nox
                                    _Noy = _Idr_Noy

                                    ' Campos de Controle
                                    _Id_Registro_Antigo = IIf(IsNumeric(_Idr_NumID), _Idr_NumID, 0)

                                    ' Variaveis para as tabelas Un_Transformador_del e Un_Transformador_dlo
                                    '-----------------------------------------------------------------------
                                    _Id_Tipo_Ligacao_Interna = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_ligacao_interna_transformador`", "codigo_sgd = '" & Texto_SQL(_Idr_Id_Trafo_Ligacao) & "'", 1, True)
                                    _Id_Fase_Primaria = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_fase_conexao`", "codigo_sgd = '" & Texto_SQL(_Idr_Fase) & "'", 1, True)
                                    ' Adding 0 makes MySQL read codigo_sgd as a number, so a
                                    ' source value of 10 matches codes stored as '10' or '10.0'. A
                                    ' code with no leading digits reads as 0, so it can match a
                                    ' null source value, which was turned into 0 above.
                                    _Id_Tipo_Corrente = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_corrente`", "(codigo_sgd+0) = " & Set_Double_MySql(_Idr_Capac_Chave), 1, True)
                                    _Id_Capacidade_Elo_Fusivel = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_capacidade_elo_fusivel`", "codigo_sgd = '" & Texto_SQL(_Idr_Capac_Elo) & "'", 1, True)
                                    _Id_Interrupcao_Assimetrica = GetValorCampoTabela("id_falcon", "`conversao_nss`.`interrupcao_assimetrica`", "(codigo_sgd+0) = " & Set_Double_MySql(_Idr_Cia), 1, True)
                                    _Id_Potencia_Nominal = GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_potencia_aparente`", "(codigo_sgd+0) = " & Set_Double_MySql(_Idr_Potencia_Nominal), 1, True)
                                    ' Proprietario, regiao and alimentador go into the dlo row.
                                    ' The alimentador code comes from the joined REDEPRIMARIA_LT
                                    ' row.
                                    _Id_Proprietario = GetValorCampoTabela("id_falcon", "`conversao_nss`.`proprietario`", "codigo_sgd = '" & Texto_SQL(_Idr_Proprietario) & "'", 1, True)
                                    _Id_Regiao = GetValorCampoTabela("id_falcon", "`conversao_nss`.`regiao`", "codigo_sgd = '" & Texto_SQL(_Idr_Localizacao) & "'", 1, True)
                                    _Id_Alimentador = GetValorCampoTabela("id_falcon", "`conversao_nss`.`alimentador`", "codigo_sgd = '" & Texto_SQL(_Idr_Alimentador) & "'", 1, True)

                                    ' Se importação de novos registros, verifica se já existe a chave cadastrada
                                    '----------------------------------
                                    If chk_Novas.Checked Then

                                        ' A row counts as already present when any
                                        ' un_transformador row has the same id_antigo. Since every
                                        ' non-numeric NUMID became 0, once one such row exists,
                                        ' each later one with id 0 is skipped.
                                        _Novo = Not VerificaRegistroTabela("id", Integracao.BD_Falcon & ".`un_transformador`", "`id_antigo` = " & _Id_Registro_Antigo)

                                    Else

                                        ' In full import the tables were emptied above, so every
                                        ' source row is inserted.
                                        _Novo = True

                                    End If

                                    If _Novo Then

                                        ' Reset on each pass so the check after the INSERT fetches
                                        ' the id of the row just written.
                                        _Id_Registro = 0

                                        ' Grava o registro principal
                                        ' ... Un_Transformador ...

                                        ' SQL
                                        _SQL = "INSERT INTO " & Integracao.BD_Falcon & ".`un_transformador` SET"
                                        ' The INSERT ... SET form pairs each column with its
                                        ' value. Text goes through Texto_SQL, decimals through
                                        ' Set_Double_MySql and dates through Set_Date_MySql. The
                                        ' sg_ and ds_ columns are left out here and filled by the
                                        ' UPDATEs after the loop.
                                        _SQL = _SQL & "  `instalacao` = '" & Texto_SQL(_Instalacao) & "'"
                                        ' descricao is written as an empty string for every row.
                                        _SQL = _SQL & ", `descricao` = ''"
                                        ' The Double ids are concatenated with VB's default
                                        ' conversion, so whole values print without decimals, e.g.
                                        ' 39.
                                        _SQL = _SQL & ", `id_tipo_unidade` = " & _Id_Tipo_Unidade
                                        _SQL = _SQL & ", `id_tipo_transformador` = " & _Id_Tipo_Transformador
                                        _SQL = _SQL & ", `id_tipo_unidade_transformador` = " & _Id_Tipo_Unidade_Transformador
                                        _SQL = _SQL & ", `id_tipo_posto` = " & _Id_Tipo_Posto
                                        _SQL = _SQL & ", `id_tipo_configuracao` = " & _Id_Tipo_Configuracao
                                        _SQL = _SQL & ", `id_situacao` = " & _Id_Situacao
                                        _SQL = _SQL & ", `dt_instalacao` = '" & Set_Date_MySql(_Dt_Instalacao, False) & "'"
                                        _SQL = _SQL & ", `indice_termico` = " & Set_Double_MySql(_Indice_Termico)
                                        _SQL = _SQL & ", `vl_r_at_primaria` = " & Set_Double_MySql(_Vl_R_At_Primaria)
                                        _SQL = _SQL & ", `vl_r_at_secundaria` = " & Set_Double_MySql(_Vl_R_At_Secundaria)
                                        _SQL = _SQL & ", `vl_x_at_primaria` = " & Set_Double_MySql(_Vl_X_At_Primaria)
                                        _SQL = _SQL & ", `vl_x_at_secundaria` = " & Set_Double_MySql(_Vl_X_At_Secundaria)
                                        ' _Banco_Transformador already holds the Boolean, and IIf
                                        ' turns it back into the 1 or 0 that the column receives.
                                        _SQL = _SQL & ", `banco_transformador` = " & IIf(_Banco_Transformador, 1, 0)
                                        _SQL = _SQL & ", `mrt` = " & IIf(_Mrt, 1, 0)
                                        _SQL = _SQL & ", `f_nox` = " & Set_Double_MySql(_Nox)
                                        _SQL = _SQL & ", `f_noy` = " & Set_Double_MySql(_Noy)
                                        _SQL = _SQL & ", `padrao` = 0"
                                        _SQL = _SQL & ", `ativo` = 1"
                                        ' dt_cadastro also gets the installation date, so a null
                                        ' DATA_INSTALACAO puts 1900-01-01 in both columns.
                                        _SQL = _SQL & ", `dt_cadastro` = '" & Set_Date_MySql(_Dt_Instalacao, False) & "'"
                                        ' This is the key that new-only mode checks against on
                                        ' later runs.
                                        _SQL = _SQL & ", `id_antigo` = " & _Id_Registro_Antigo

                                        ' Executa a gravação
                                        Adodb_Connection.Execute(_SQL)

                                        If _Id_Registro = 0 Then

                                            ' The id returned here is written as the id of both
                                            ' detail rows, which links them one-to-one with the
                                            ' main row. It must be read before any other insert on
                                            ' the connection.
                                            _Id_Registro = Get_Last_Insert_ID("`un_transformador`", "")

                                        End If

                                        ' One del row per main row, holding the six converted
                                        ' detail ids. Its sg_, ds_ and vl_ columns are filled
                                        ' after the loop.
                                        _SQL = "INSERT INTO " & Integracao.BD_Falcon & ".`un_transformador_del` SET"
                                        _SQL = _SQL & "  `id` = " & _Id_Registro
                                        _SQL = _SQL & ", `id_tipo_ligacao_interna` = " & _Id_Tipo_Ligacao_Interna
                                        _SQL = _SQL & ", `id_fase_primaria` = " & _Id_Fase_Primaria
                                        _SQL = _SQL & ", `id_tipo_corrente` = " & _Id_Tipo_Corrente
                                        _SQL = _SQL & ", `id_capacidade_elo_fusivel` = " & _Id_Capacidade_Elo_Fusivel
                                        _SQL = _SQL & ", `id_interrupcao_assimetrica` = " & _Id_Interrupcao_Assimetrica
                                        _SQL = _SQL & ", `id_potencia_nominal` = " & _Id_Potencia_Nominal


                                        ' Executa a gravação
                                        Adodb_Connection.Execute(_SQL)

                                        ' Inclui Distribuidora, Conjunto Elétrico, Subestação, Alimentador, Proprietário e Região
                                        _SQL = "INSERT INTO " & Integracao.BD_Falcon & ".`un_transformador_dlo` SET"
                                        ' The dlo row repeats the fixed distribuidora, conjunto
                                        ' and subestacao values for every unit, then adds the
                                        ' per-row alimentador, proprietario and regiao ids.
                                        _SQL = _SQL & "  `id` = " & _Id_Registro
                                        _SQL = _SQL & ", `id_distribuidora` = " & _Id_Distribuidora
                                        _SQL = _SQL & ", `sg_distribuidora` = '" & Texto_SQL(_Sg_Distribuidora) & "'"
                                        _SQL = _SQL & ", `ds_distribuidora` = '" & Texto_SQL(_Ds_Distribuidora) & "'"
                                        _SQL = _SQL & ", `id_conjunto_eletrico` = " & _Id_Conjunto_Eletrico
                                        _SQL = _SQL & ", `sg_conjunto_eletrico` = '" & Texto_SQL(_Sg_Conjunto_Eletrico) & "'"
                                        _SQL = _SQL & ", `ds_conjunto_eletrico` = '" & Texto_SQL(_Ds_Conjunto_Eletrico) & "'"
                                        _SQL = _SQL & ", `id_subestacao` = " & _Id_Subestacao
                                        _SQL = _SQL & ", `sg_subestacao` = '" & Texto_SQL(_Sg_Subestacao) & "'"
                                        _SQL = _SQL & ", `ds_subestacao` = '" & Texto_SQL(_Ds_Subestacao) & "'"
                                        _SQL = _SQL & ", `id_alimentador` = " & _Id_Alimentador
                                        _SQL = _SQL & ", `id_proprietario` = " & _Id_Proprietario
                                        _SQL = _SQL & ", `id_regiao` = " & _Id_Regiao
                                        Adodb_Connection.Execute(_SQL)


                                    End If

                                    ' Reached on both branches, so a skipped row never stalls the
                                    ' loop.
                                    .MoveNext()

                                    ' One step of the first bar per source row, matching the
                                    ' RecordCount it was started with.
                                    Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)

                                Loop

                                ' Complementa as informações dos registros inseridos nas tabelas de detalhe
                                '---------------------------------------------------

                                ' Atualiza Unidade
                                '---------------------------------------------------
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 15)
                                ' The second bar was started with 15 steps, one per UPDATE below.
                                ' Adding or removing an UPDATE needs that count changed. Each
                                ' statement joins the target table with a lookup table on the
                                ' stored id and copies sigla and descricao. They have no filter
                                ' for new rows, so in new-only mode older rows are refreshed too.
                                ' A row whose id has no match in the lookup keeps its previous
                                ' values.
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador` `a`, " & Integracao.BD_Falcon & ".`tipo_unidade` `b` SET  " &
                                           " `a`.`sg_tipo_unidade` = `b`.`sigla`," &
                                           " `a`.`ds_tipo_unidade` = `b`.`descricao` " &
                                           "WHERE `a`.`id_tipo_unidade` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Tipo_Transformador
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador` `a`, " & Integracao.BD_Falcon & ".`tipo_transformador` `b` SET  " &
                                           " `a`.`sg_tipo_transformador` = `b`.`sigla`," &
                                           " `a`.`ds_tipo_transformador` = `b`.`descricao` " &
                                           "WHERE `a`.`id_tipo_transformador` = `b`.`id` "
                                ' Same pattern against tipo_transformador. The id was set from
                                ' conversao_nss during the loop.
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Tipo_Unidade_Transformador
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador` `a`, " & Integracao.BD_Falcon & ".`tipo_unidade_transformador` `b` SET  " &
                                           " `a`.`sg_tipo_unidade_transformador` = `b`.`sigla`," &
                                           " `a`.`ds_tipo_unidade_transformador` = `b`.`descricao` " &
                                           "WHERE `a`.`id_tipo_unidade_transformador` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Tipo_Posto
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador` `a`, " & Integracao.BD_Falcon & ".`tipo_posto_transformacao` `b` SET  " &
                                           " `a`.`sg_tipo_posto` = `b`.`sigla`," &
                                           " `a`.`ds_tipo_posto` = `b`.`descricao` " &
                                           "WHERE `a`.`id_tipo_posto` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Tipo_configuração
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador` `a`, " & Integracao.BD_Falcon & ".`tipo_configuracao_circuito` `b` SET  " &
                                           " `a`.`sg_tipo_configuracao` = `b`.`sigla`," &
                                           " `a`.`ds_tipo_configuracao` = `b`.`descricao` " &
                                           "WHERE `a`.`id_tipo_configuracao` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                '-----------------------------------------------
                                ' Atualiza Situação
                                '-----------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador` `a`, " & Integracao.BD_Falcon & ".`situacao_un_transformador` `b` SET  " &
                                           " `a`.`sg_situacao` = `b`.`sigla`," &
                                           " `a`.`ds_situacao` = `b`.`descricao` " &
                                           "WHERE `a`.`id_situacao` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Detalhe
                                '---------------------------------------------------

                                ' Atualiza Tipo_Ligacao_Interna
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_ligacao_interna_transformador` `b` SET  " &
                                           " `a`.`sg_tipo_ligacao_interna` = `b`.`sigla`," &
                                           " `a`.`ds_tipo_ligacao_interna` = `b`.`descricao` " &
                                           "WHERE `a`.`id_tipo_ligacao_interna` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Fase_Primaria
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_fase_conexao` `b` SET  " &
                                           " `a`.`sg_fase_primaria` = `b`.`sigla`," &
                                           " `a`.`ds_fase_primaria` = `b`.`descricao` " &
                                           "WHERE `a`.`id_fase_primaria` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Tipo_Corrente
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_corrente` `b` SET  " &
                                           " `a`.`vl_tipo_corrente` = `b`.`valor`," &
                                           " `a`.`ds_tipo_corrente` = `b`.`descricao` " &
                                           "WHERE `a`.`id_tipo_corrente` = `b`.`id` "
                                ' For corrente, interrupcao and potencia, the lookup's valor goes
                                ' into a vl_ column instead of a sigla.
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Capacidade_Elo_Fusivel
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_capacidade_elo_fusivel` `b` SET  " &
                                           " `a`.`sg_capacidade_elo_fusivel` = `b`.`sigla`," &
                                           " `a`.`ds_capacidade_elo_fusivel` = `b`.`descricao` " &
                                           "WHERE `a`.`id_capacidade_elo_fusivel` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Interrupcao_Assimetrica
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_del` `a`, " & Integracao.BD_Falcon & ".`interrupcao_assimetrica` `b` SET  " &
                                           " `a`.`vl_interrupcao_assimetrica` = `b`.`valor`," &
                                           " `a`.`ds_interrupcao_assimetrica` = `b`.`descricao` " &
                                           "WHERE `a`.`id_interrupcao_assimetrica` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Potencia_Nominal
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_del` `a`, " & Integracao.BD_Falcon & ".`tipo_potencia_aparente` `b` SET  " &
                                           " `a`.`vl_potencia_nominal` = `b`.`valor`," &
                                           " `a`.`ds_potencia_nominal` = `b`.`descricao` " &
                                           "WHERE `a`.`id_potencia_nominal` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Proprietario
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_dlo` `a`, " & Integracao.BD_Falcon & ".`proprietario` `b` SET  " &
                                           " `a`.`sg_proprietario` = `b`.`sigla`," &
                                           " `a`.`ds_proprietario` = `b`.`descricao` " &
                                           "WHERE `a`.`id_proprietario` = `b`.`id` "
                                ' The dlo updates cover only proprietario, regiao and alimentador.
                                ' Its distribuidora, conjunto and subestacao strings were written
                                ' by the insert itself.
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' Atualiza Região
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_dlo` `a`, " & Integracao.BD_Falcon & ".`regiao` `b` SET  " &
                                           " `a`.`sg_regiao` = `b`.`sigla`," &
                                           " `a`.`ds_regiao` = `b`.`descricao` " &
                                           "WHERE `a`.`id_regiao` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                '---------------------------------------------------

                                ' Atualiza Alimentador
                                '---------------------------------------------------
                                _SQL = "UPDATE " & Integracao.BD_Falcon & ".`un_transformador_dlo` `a`, " & Integracao.BD_Falcon & ".`alimentador` `b` SET  " &
                                           " `a`.`sg_alimentador` = `b`.`sigla`," &
                                           " `a`.`ds_alimentador` = `b`.`descricao` " &
                                           "WHERE `a`.`id_alimentador` = `b`.`id` "
                                Adodb_Connection.Execute(_SQL)
                                Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)

                                ' The deletes, inserts and updates become permanent together here.
                                ' This is reached only when the recordset was open and had rows.
                                Adodb_Connection.Execute("COMMIT")

                            End If

                            ' Closed only when it was open, which matches the State check above.
                            .Close()

                        End If

                    End With

                    ' Shown once the source was read, also when it returned no rows.
                    MsgBox("OK")

                End If

            End If

        Catch _Err As Exception

            ' Undoes every delete, insert and update since START TRANSACTION, so a failure halfway
            ' through the loop leaves the three tables as they were. The AUTO_INCREMENT reset ran
            ' before the transaction and stays in effect.
            Adodb_Connection.Execute("ROLLBACK")

            ' Shows the exception text. The method then returns normally, so the caller does not
            ' see the failure.
            MessageBox.Show("Erro: " & _Err.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            ' Drops the reference to the recordset. It was closed above only on the path with an
            ' open recordset.
            _Rst = Nothing

            ' Runs on success, on failure and on the early exits, so the Oracle session is always
            ' released.
            Disconnect_Oracle()

        End Try

    End Sub

    ' Prepara um texto para ser gravado entre aspas simples no MySQL
    Private Shared Function Texto_SQL(ByVal _Valor As String) As String

        ' Backslashes are doubled because MySQL treats them as escapes in string literals by
        ' default. Single quotes are doubled so they stay inside the literal. Example: O'Neil\A
        ' becomes O''Neil\\A and is stored as O'Neil\A.
        Return Replace(Replace(_Valor, "\", "\\"), "'", "''")

    End Function
#End Region

End Class
