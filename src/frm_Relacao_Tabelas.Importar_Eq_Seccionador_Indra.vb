' Copies every row of the Oracle table EQSECCIONADOR_LT into three MySQL tables, eq_seccionador,
' eq_seccionador_del and eq_seccionador_dlo, which share one generated id per equipment row.
' Importar_Eq_Seccionador_Indra reads the source rows and turns their text codes into local ids
' through the conversao_nss mapping tables and other lookup tables. It writes one row to each
' target table, then runs joined UPDATEs that copy sigla, descricao and valor text from the lookup
' tables into the new rows. The target tables are emptied and refilled only when the source
' returns rows. The deletes, inserts and updates all run inside one MySQL transaction, and two
' progress bars on the form track the row loop and the update phase.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Sys
Partial Public Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every exception raised inside, including a failed Oracle or MySQL call, is caught here and
    ''' shown in a message box after a ROLLBACK, so the caller never receives one.
    ''' </summary>
    Private Sub Importar_Eq_Seccionador_Indra()
        Dim _SQL As String = ""
        ' Filled by Query_Consult_Oracle and read row by row with EOF and MoveNext; it is released
        ' in the Finally block on every path.
        Dim _Recordset_Servico As New ADODB.Recordset
        ' The variables from here to _Descr_Subestacao hold values already converted for MySQL;
        ' _Id_Eq_Seccionador_Del carries the id generated for the eq_seccionador row, which is
        ' reused as the id of both child rows.
        Dim _Id_Eq_Seccionador_Del As Double = 0
        Dim _Ds_Eq_Seccionador As String = ""
        Dim _Id_Un_Seccionador As Double = 0
        Dim _Id_Tipo_Seccionador As Double = 0
        Dim _Id_Relacao_Corrente As Double = 0
        Dim _Id_Situacao As Double = 0
        Dim _Id_Posicao As Double = 0
        Dim _Abertura_Carga As Boolean = False
        Dim _Tempo_Religamento As Double = 0
        Dim _Id_Antigo_Seccionador As Double = 0
        Dim _Id_Antigo_Conjunto As Double = 0
        Dim _VL_Classe_Tensao As Double = 0
        Dim _Id_Meio_Isolante As Double = 0
        Dim _Id_Capacidade_Elo_Fusivel As Double = 0
        Dim _Id_Tipo_Corrente As Double = 0
        Dim _Id_Interrupcao_Assimetrica As Double = 0
        Dim _Id_Tipo_Fase_Conexao As Double = 0
        Dim _Qt_Fases As Integer = 0
        ' The distribuidora, conjunto eletrico and subestacao ids are fixed for the whole run.
        ' Their sigla and descricao are read once, before the Oracle connection, and the same text
        ' is copied into every eq_seccionador_dlo row.
        Dim _Id_Distribuidora As Double = 44
        Dim _Sigla_Distribuidora As String = Clas_Main.GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & ".`distribuidora`", "id = " & _Id_Distribuidora, "", True)
        Dim _Descr_Distribuidora As String = Clas_Main.GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & ".`distribuidora`", "id = " & _Id_Distribuidora, "", True)
        Dim _Id_Conjunto_Eletrico As Double = 1
        Dim _Sigla_Conj_Eletrico As String = Clas_Main.GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & _Id_Conjunto_Eletrico, "", True)
        Dim _Descr_Conj_Eletrico As String = Clas_Main.GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & ".`conjunto_eletrico`", "id = " & _Id_Conjunto_Eletrico, "", True)
        Dim _Id_Subestacao As Double = 1
        Dim _Sigla_Subestacao As String = Clas_Main.GetValorCampoTabela("sigla", Clas_Main.Integracao.BD_Falcon & ".`subestacao`", "id = " & _Id_Conjunto_Eletrico, "", True)
        Dim _Descr_Subestacao As String = Clas_Main.GetValorCampoTabela("descricao", Clas_Main.Integracao.BD_Falcon & ".`subestacao`", "id = " & _Id_Conjunto_Eletrico, "", True)
        Dim _Id_Alimentador As Double = 0
        Dim _Id_Proprietario As Double = 0
        Dim _Id_Fabricante As Double = 0
        Dim _Modelo As String = ""
        Dim _Numero_Serie As String = ""
        Dim _Dt_Fabricacao As Date
        Dim _Dt_Compra As Date
        Dim _Dt_Instalacao As Date
        Dim _Mov_Seccionador As Date
        Dim _Dt_Inspencao As Date
        Dim _Dt_Manutecao As Date
        ' The variables from here to _Id_Txt hold the raw column values of the current source row,
        ' before any lookup or conversion.
        Dim _Tombamento As String = ""
        Dim _Instalacao As String = ""
        Dim _TipoUnidade As String = ""
        Dim _Fabricante As String = ""
        Dim _Serie As String = ""
        Dim _Modelo_Txt As String = ""
        Dim _Data_Fabricacao As Date
        Dim _Data_Compra As Date
        Dim _Data_Movimentacao As Date
        Dim _Data_Instalacao As Date
        Dim _Data_Inspec As Date
        Dim _Data_Manutencao As Date
        Dim _QtdFases As Integer = 0
        Dim _I_Nominal As Double = 0
        Dim _I_Terra As Double = 0
        Dim _Cia As Double = 0
        Dim _Classe_Tensao As Double = 0
        Dim _Meio_Isolante As String = ""
        Dim _Relacao_TC As String = ""
        Dim _Elo_Fusivel As String = ""
        Dim _Tempo_Relig As Double = 0
        Dim _Abertura_Carga_Txt As String = ""
        Dim _Situacao_OMS As String = ""
        Dim _Posicao_OMS As String = ""
        Dim _Motivo As String = ""
        Dim _Observacacao As String = ""
        Dim _Id_Txt As String = ""
        Try
            ' The schema prefix is the Oracle user name in upper case, because Oracle stores
            ' unquoted identifiers in upper case. The column order here does not matter, since the
            ' fields are read by name.
            _SQL = "SELECT TOMBAMENTO,INSTALACAO,TIPOUNIDADE,FABRICANTE,SERIE,MODELO," &
                "DATAFAB,DATACOMPRA,DATAMOV,DATAINST,DATAINSPEC,DATAMANUT,QTDFASES," &
                "I_NOMINAL,I_TERRA,CIA,CLASSE_TENSAO,MEIO_ISOLANTE,RELACAO_TC,ELO_FUSIVEL," &
                "TEMPO_RELIG,ABERTURA_CARGA,SITUACAO,POSICAO,MOTIVO,OBSERVACAO,NUMID " &
                " FROM " & Clas_Oracle.Oracle_User_Name.ToUpper & ".EQSECCIONADOR_LT"
            ' When the connect call returns False, nothing is written and no message appears, but
            ' the Finally block still calls Disconnect_Oracle.
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) Then
                ' When the query returns False, MySQL is left untouched and no message is shown.
                If Clas_Oracle.Query_Consult_Oracle(_SQL, _Recordset_Servico, False, True) Then
                    With _Recordset_Servico
                        ' When the recordset is not open, MySQL is also left untouched, yet the
                        ' "OK" message below is still shown.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' The target tables are cleared only from this point on, so an empty
                            ' source never wipes the existing MySQL data.
                            If .RecordCount > 0 Then
                                ' Resetting AUTO_INCREMENT lowers the counter as far as the rows
                                ' in the table allow. ALTER TABLE commits implicitly in MySQL, so
                                ' this step has to stay before START TRANSACTION.
                                _SQL = "ALTER TABLE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador` AUTO_INCREMENT = 1"
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                ' Everything from here to COMMIT (deletes, inserts and lookup
                                ' updates) is one transaction, undone as a whole by the ROLLBACK
                                ' in the Catch.
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
                                ' The two child tables are emptied before eq_seccionador. If they
                                ' reference it by id, this order keeps the parent delete from
                                ' being blocked.
                                _SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del`"
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                _SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_dlo`"
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                _SQL = "DELETE FROM " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador`"
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                ' Sets up the row progress bar with the source row count; each
                                ' loop pass then advances it by one.
                                Mod_Head.Progress_Bars(pgb, tsslblPerc, tsslblInfo, 0, .RecordCount)
                                While Not .EOF
                                    ' IIf evaluates both branches, so each field value is read
                                    ' even when it is DBNull; DBNull is replaced by an empty
                                    ' string for the text columns.
                                    _Tombamento = IIf(IsDBNull(.Fields("TOMBAMENTO").Value), "", .Fields("TOMBAMENTO").Value)
                                    _Instalacao = IIf(IsDBNull(.Fields("INSTALACAO").Value), "", .Fields("INSTALACAO").Value)
                                    _TipoUnidade = IIf(IsDBNull(.Fields("TIPOUNIDADE").Value), "", .Fields("TIPOUNIDADE").Value)
                                    _Fabricante = IIf(IsDBNull(.Fields("FABRICANTE").Value), "", .Fields("FABRICANTE").Value)
                                    _Serie = IIf(IsDBNull(.Fields("SERIE").Value), "", .Fields("SERIE").Value)
                                    _Modelo_Txt = IIf(IsDBNull(.Fields("MODELO").Value), "", .Fields("MODELO").Value)
                                    ' A null date becomes the string "1900-01-01", which is
                                    ' converted to Date on assignment, so missing dates reach
                                    ' MySQL as 1900-01-01 and never as NULL.
                                    _Data_Fabricacao = IIf(IsDBNull(.Fields("DATAFAB").Value), "1900-01-01", .Fields("DATAFAB").Value)
                                    _Data_Compra = IIf(IsDBNull(.Fields("DATACOMPRA").Value), "1900-01-01", .Fields("DATACOMPRA").Value)
                                    _Data_Movimentacao = IIf(IsDBNull(.Fields("DATAMOV").Value), "1900-01-01", .Fields("DATAMOV").Value)
                                    _Data_Instalacao = IIf(IsDBNull(.Fields("DATAINST").Value), "1900-01-01", .Fields("DATAINST").Value)
                                    _Data_Inspec = IIf(IsDBNull(.Fields("DATAINSPEC").Value), "1900-01-01", .Fields("DATAINSPEC").Value)
                                    _Data_Manutencao = IIf(IsDBNull(.Fields("DATAMANUT").Value), "1900-01-01", .Fields("DATAMANUT").Value)
                                    ' Numeric nulls are replaced by strings that are converted on
                                    ' assignment: a null QTDFASES gives 1 phase, and a null
                                    ' current, CIA, voltage class or reclose time gives 0.
                                    _QtdFases = IIf(IsDBNull(.Fields("QTDFASES").Value), "1", .Fields("QTDFASES").Value)
                                    _I_Nominal = IIf(IsDBNull(.Fields("I_NOMINAL").Value), "0", .Fields("I_NOMINAL").Value)
                                    _I_Terra = IIf(IsDBNull(.Fields("I_TERRA").Value), "0", .Fields("I_TERRA").Value)
                                    _Cia = IIf(IsDBNull(.Fields("CIA").Value), "0", .Fields("CIA").Value)
                                    _Classe_Tensao = IIf(IsDBNull(.Fields("CLASSE_TENSAO").Value), "0", .Fields("CLASSE_TENSAO").Value)
                                    _Meio_Isolante = IIf(IsDBNull(.Fields("MEIO_ISOLANTE").Value), "", .Fields("MEIO_ISOLANTE").Value)
                                    _Relacao_TC = IIf(IsDBNull(.Fields("RELACAO_TC").Value), "", .Fields("RELACAO_TC").Value)
                                    _Elo_Fusivel = IIf(IsDBNull(.Fields("ELO_FUSIVEL").Value), "", .Fields("ELO_FUSIVEL").Value)
                                    _Tempo_Relig = IIf(IsDBNull(.Fields("TEMPO_RELIG").Value), "0", .Fields("TEMPO_RELIG").Value)
                                    _Abertura_Carga_Txt = IIf(IsDBNull(.Fields("ABERTURA_CARGA").Value), "", .Fields("ABERTURA_CARGA").Value)
                                    ' The defaults for SITUACAO, POSICAO and MOTIVO ("1", "1",
                                    ' "0") matter because the three values are joined into one key
                                    ' below. A row where all three are null produces the key
                                    ' "110".
                                    _Situacao_OMS = IIf(IsDBNull(.Fields("SITUACAO").Value), "1", .Fields("SITUACAO").Value)
                                    _Posicao_OMS = IIf(IsDBNull(.Fields("POSICAO").Value), "1", .Fields("POSICAO").Value)
                                    _Motivo = IIf(IsDBNull(.Fields("MOTIVO").Value), "0", .Fields("MOTIVO").Value)
                                    _Observacacao = IIf(IsDBNull(.Fields("OBSERVACAO").Value), "", .Fields("OBSERVACAO").Value)
                                    _Id_Txt = IIf(IsDBNull(.Fields("NUMID").Value), "", .Fields("NUMID").Value)
                                    ' The equipment description written to MySQL is the TOMBAMENTO
                                    ' value.
                                    _Ds_Eq_Seccionador = _Tombamento
                                    ' Finds the local unit by its installation code. The values go
                                    ' through Set_String_MySql before being placed between quotes,
                                    ' as in every other text lookup below.
                                    _Id_Un_Seccionador = Clas_Main.GetValorCampoTabela("id", Clas_Main.Integracao.BD_Falcon & ".`un_seccionador`", "instalacao = '" & Clas_Main.Set_String_MySql(_Instalacao, False) & "'", 0, True)
                                    ' The conversao_nss tables map a source code (codigo_sgd) to a
                                    ' local id (id_falcon). They are addressed by a fixed schema
                                    ' name, not through BD_Falcon.
                                    _Id_Tipo_Seccionador = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_seccionador`", "codigo_sgd = '" & Clas_Main.Set_String_MySql(_TipoUnidade, False) & "'", 0, True)
                                    _Id_Relacao_Corrente = Clas_Main.GetValorCampoTabela("id", Clas_Main.Integracao.BD_Falcon & ".`relacao_corrente`", "valor_a = '" & Clas_Main.Set_String_MySql(_Relacao_TC, False) & "'", 0, True)
                                    ' Situation and position are both looked up with the same
                                    ' concatenated code, each in its own mapping table. For
                                    ' example, SITUACAO "2", POSICAO "1" and MOTIVO "3" give the
                                    ' key "213".
                                    _Id_Situacao = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`situacao_eq_seccionador`", "codigo_sgd = '" & Clas_Main.Set_String_MySql(_Situacao_OMS & _Posicao_OMS & _Motivo, False) & "'", 0, True)
                                    _Id_Posicao = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`posicao_eq_seccionador`", "codigo_sgd = '" & Clas_Main.Set_String_MySql(_Situacao_OMS & _Posicao_OMS & _Motivo, False) & "'", 0, True)
                                    ' Only an exact upper-case "S" sets load break to True; "s",
                                    ' "N" or an empty value all give False.
                                    _Abertura_Carga = IIf(_Abertura_Carga_Txt = "S", True, False)
                                    _Tempo_Religamento = _Tempo_Relig
                                    ' A numeric NUMID such as "1234" is kept as 1234; "A12" or an
                                    ' empty value gives 0, because IsNumeric("") is False.
                                    _Id_Antigo_Seccionador = IIf(IsNumeric(_Id_Txt), _Id_Txt, 0)
                                    ' The voltage class is joined to the SQL as text, without
                                    ' Set_Double_MySql formatting, so codigo_sgd must match the
                                    ' Double exactly as it prints; for example, 15 gives the key
                                    ' '15'.
                                    _VL_Classe_Tensao = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_classe_tensao`", "codigo_sgd = '" & _Classe_Tensao & "'", 1, True)
                                    ' The lookups from here to the interrupting capacity pass 1 as
                                    ' their fourth argument, where the other lookups pass 0. These
                                    ' ids are later written to eq_seccionador_del with no NULL
                                    ' guard.
                                    _Id_Meio_Isolante = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_meio_isolante`", "codigo_sgd = '" & Clas_Main.Set_String_MySql(_Meio_Isolante, False) & "'", 1, True)
                                    _Id_Capacidade_Elo_Fusivel = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_capacidade_elo_fusivel`", "codigo_sgd = '" & Clas_Main.Set_String_MySql(_Elo_Fusivel, False) & "'", 1, True)
                                    ' In MySQL, adding 0 to codigo_sgd casts the stored text to a
                                    ' number, so a nominal current of 200 matches a stored '200'
                                    ' or '200.0'.
                                    _Id_Tipo_Corrente = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`tipo_corrente`", "(codigo_sgd+0) = " & Clas_Main.Set_Double_MySql(_I_Nominal), 1, True)
                                    _Id_Interrupcao_Assimetrica = Clas_Main.GetValorCampoTabela("id_falcon", "`conversao_nss`.`interrupcao_assimetrica`", "(codigo_sgd+0) = " & Clas_Main.Set_Double_MySql(_Cia), 1, True)
                                    ' The phase connection type is always 1 for imported rows.
                                    _Id_Tipo_Fase_Conexao = 1
                                    _Qt_Fases = _QtdFases
                                    _Id_Fabricante = Clas_Main.GetValorCampoTabela("id", Clas_Main.Integracao.BD_Falcon & ".`fabricante`", "sigla = '" & Clas_Main.Set_String_MySql(_Fabricante, False) & "'", 0, True)
                                    ' The feeder and owner are taken from the unit's own
                                    ' un_seccionador_dlo row, keyed by the unit id found above.
                                    _Id_Alimentador = Clas_Main.GetValorCampoTabela("id_alimentador", Clas_Main.Integracao.BD_Falcon & ".`un_seccionador_dlo`", "id = " & _Id_Un_Seccionador, 0, True)
                                    _Id_Proprietario = Clas_Main.GetValorCampoTabela("id_proprietario", Clas_Main.Integracao.BD_Falcon & ".`un_seccionador_dlo`", "id = " & _Id_Un_Seccionador, 0, True)
                                    _Modelo = _Modelo_Txt
                                    _Numero_Serie = _Serie
                                    _Dt_Fabricacao = _Data_Fabricacao
                                    _Dt_Compra = _Data_Compra
                                    _Dt_Instalacao = _Data_Instalacao
                                    _Mov_Seccionador = _Data_Movimentacao
                                    _Dt_Inspencao = _Data_Inspec
                                    _Dt_Manutecao = _Data_Manutencao
                                    ' Reset on each row, so the id of the previous row can never
                                    ' be reused for the child rows.
                                    _Id_Eq_Seccionador_Del = 0
                                    ' Writing 0 into an AUTO_INCREMENT id makes MySQL generate the
                                    ' next value, unless the NO_AUTO_VALUE_ON_ZERO SQL mode is on.
                                    ' The AUTO_INCREMENT reset above therefore lets the numbering
                                    ' restart low after the delete.
                                    _SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador` SET"
                                    _SQL &= "  `id` = 0"
                                    _SQL &= ", `descricao` = '" & Clas_Main.Set_String_MySql(_Ds_Eq_Seccionador, False) & "'"
                                    ' Any lookup id of 0 or less is written as NULL instead of as
                                    ' a reference. IIf yields either the number or the text NULL,
                                    ' and both concatenate into valid SQL.
                                    _SQL &= ", `id_un_seccionador` = " & IIf(_Id_Un_Seccionador > 0, _Id_Un_Seccionador, "NULL")
                                    _SQL &= ", `id_tipo_seccionador` = " & IIf(_Id_Tipo_Seccionador > 0, _Id_Tipo_Seccionador, "NULL")
                                    _SQL &= ", `id_relacao_corrente` = " & IIf(_Id_Relacao_Corrente > 0, _Id_Relacao_Corrente, "NULL")
                                    _SQL &= ", `id_situacao` = " & IIf(_Id_Situacao > 0, _Id_Situacao, "NULL")
                                    _SQL &= ", `id_posicao` = " & IIf(_Id_Posicao > 0, _Id_Posicao, "NULL")
                                    _SQL &= ", `abertura_carga` = " & IIf(_Abertura_Carga, 1, 0)
                                    _SQL &= ", `tempo_religamento` = " & Clas_Main.Set_Double_MySql(_Tempo_Religamento)
                                    _SQL &= ", `padrao` = 0"
                                    _SQL &= ", `ativo` = 1"
                                    ' The registration date is the installation date, which is
                                    ' 1900-01-01 when the source value is null.
                                    _SQL &= ", `dt_cadastro` = '" & Clas_Main.Set_Date_MySql(_Dt_Instalacao, False) & "'"
                                    ' Written without a guard: a non-numeric NUMID has already
                                    ' been turned into 0 above.
                                    _SQL &= ", `id_antigo` = " & _Id_Antigo_Seccionador
                                    Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                    ' The condition always holds, because the id is reset to 0 a
                                    ' few lines up, so Get_Last_Insert_ID runs for every row. That
                                    ' id links the two child rows that follow to this row.
                                    If _Id_Eq_Seccionador_Del = 0 Then _Id_Eq_Seccionador_Del = Mod_Hand.Get_Last_Insert_ID("`eq_seccionador`", "")
                                    ' The technical row reuses the parent id. Its lookup ids are
                                    ' written as returned, so a value of 0 or less is stored as
                                    ' is, not as NULL.
                                    _SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del` SET"
                                    _SQL &= "  `id` = " & _Id_Eq_Seccionador_Del
                                    _SQL &= ", `id_classe_tensao` = " & _VL_Classe_Tensao
                                    _SQL &= ", `id_meio_isolante` = " & _Id_Meio_Isolante
                                    _SQL &= ", `id_capacidade_elo_fusivel` = " & _Id_Capacidade_Elo_Fusivel
                                    _SQL &= ", `id_tipo_corrente` = " & _Id_Tipo_Corrente
                                    _SQL &= ", `id_interrupcao_assimetrica` = " & _Id_Interrupcao_Assimetrica
                                    _SQL &= ", `id_tipo_fase_conexao` = " & _Id_Tipo_Fase_Conexao
                                    _SQL &= ", `qt_fases` = " & _Qt_Fases
                                    Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                    ' The distribution row also reuses the parent id, and carries
                                    ' the fixed distribuidora, conjunto and subestacao data read
                                    ' before the loop.
                                    _SQL = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_dlo` SET"
                                    _SQL &= "  `id` = " & _Id_Eq_Seccionador_Del
                                    _SQL &= ", `id_distribuidora` = " & _Id_Distribuidora
                                    _SQL &= ", `sg_distribuidora` = '" & Clas_Main.Set_String_MySql(_Sigla_Distribuidora, False) & "'"
                                    _SQL &= ", `ds_distribuidora` = '" & Clas_Main.Set_String_MySql(_Descr_Distribuidora, False) & "'"
                                    _SQL &= ", `id_conjunto_eletrico` = " & _Id_Conjunto_Eletrico
                                    _SQL &= ", `sg_conjunto_eletrico` = '" & Clas_Main.Set_String_MySql(_Sigla_Conj_Eletrico, False) & "'"
                                    _SQL &= ", `ds_conjunto_eletrico` = '" & Clas_Main.Set_String_MySql(_Descr_Conj_Eletrico, False) & "'"
                                    _SQL &= ", `id_subestacao` = " & _Id_Subestacao
                                    _SQL &= ", `sg_subestacao` = '" & Clas_Main.Set_String_MySql(_Sigla_Subestacao, False) & "'"
                                    _SQL &= ", `ds_subestacao` = '" & Clas_Main.Set_String_MySql(_Descr_Subestacao, False) & "'"
                                    ' Feeder, owner and maker follow the same rule as the parent
                                    ' row: an id of 0 or less becomes NULL.
                                    _SQL &= ", `id_alimentador` = " & IIf(_Id_Alimentador > 0, _Id_Alimentador, "NULL")
                                    _SQL &= ", `id_proprietario` = " & IIf(_Id_Proprietario > 0, _Id_Proprietario, "NULL")
                                    _SQL &= ", `id_fabricante` = " & IIf(_Id_Fabricante > 0, _Id_Fabricante, "NULL")
                                    _SQL &= ", `modelo` = '" & Clas_Main.Set_String_MySql(_Modelo, False) & "'"
                                    _SQL &= ", `numero_serie` = '" & Clas_Main.Set_String_MySql(_Numero_Serie, False) & "'"
                                    ' The six dates are formatted by Set_Date_MySql and placed
                                    ' between quotes. Null source dates arrive here as 1900-01-01.
                                    _SQL &= ", `dt_fabricacao` = '" & Clas_Main.Set_Date_MySql(_Dt_Fabricacao, False) & "'"
                                    _SQL &= ", `dt_compra` = '" & Clas_Main.Set_Date_MySql(_Dt_Compra, False) & "'"
                                    _SQL &= ", `dt_instalacao` = '" & Clas_Main.Set_Date_MySql(_Dt_Instalacao, False) & "'"
                                    _SQL &= ", `dt_movimentacao` = '" & Clas_Main.Set_Date_MySql(_Mov_Seccionador, False) & "'"
                                    _SQL &= ", `dt_inspencao` = '" & Clas_Main.Set_Date_MySql(_Dt_Inspencao, False) & "'"
                                    _SQL &= ", `dt_manutencao` = '" & Clas_Main.Set_Date_MySql(_Dt_Manutecao, False) & "'"
                                    _SQL &= ", `codbnc` = 0"
                                    Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                    ' Moves to the next row before the progress step, so the bar
                                    ' count matches the rows already written.
                                    .MoveNext()
                                    Mod_Head.Progress_Bars(pgb, tsslblPerc, tsslblInfo, 1, 0)
                                End While
                                ' Sets up the update progress bar for 14 steps, one for each
                                ' joined UPDATE below: five on eq_seccionador, six on
                                ' eq_seccionador_del and three on eq_seccionador_dlo.
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 0, 14)
                                ' The multi-table UPDATE copies text from the lookup row whose id
                                ' matches. Rows whose id column is NULL or has no match are left
                                ' as the insert left them.
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`un_seccionador` `b`" &
                                        " SET   `a`.`in_un_seccionador` = `b`.`instalacao`" &
                                        ", `a`.`ds_un_seccionador` = `b`.`descricao`" &
                                        " WHERE `a`.`id_un_seccionador` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' Fills sg_tipo_seccionador and ds_tipo_seccionador from
                                ' tipo_seccionador in the BD_Falcon schema, not from the
                                ' conversao_nss table used to find the id.
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`tipo_seccionador` `b`" &
                                        " SET   `a`.`sg_tipo_seccionador` = `b`.`sigla`" &
                                        ", `a`.`ds_tipo_seccionador` = `b`.`descricao`" &
                                        " WHERE `a`.`id_tipo_seccionador` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`relacao_corrente` `b`" &
                                        " SET  `a`.`ds_relacao_corrente` = `b`.`descricao`" &
                                        " WHERE `a`.`id_relacao_corrente` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' Situation and position are resolved separately, each from its
                                ' own local table, even though both ids came from the same
                                ' concatenated source key.
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`situacao_eq_seccionador` `b`" &
                                        " SET   `a`.`sg_situacao` = `b`.`sigla`" &
                                        ", `a`.`ds_situacao` = `b`.`descricao`" &
                                        " WHERE `a`.`id_situacao` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`posicao_eq_seccionador` `b`" &
                                        " SET   `a`.`sg_posicao` = `b`.`sigla`" &
                                        ", `a`.`ds_posicao` = `b`.`descricao`" &
                                        " WHERE `a`.`id_posicao` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' The updates from here to the phase connection type fill the
                                ' technical table, taking valor or sigla together with descricao
                                ' for each of its six lookup ids.
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`tipo_classe_tensao` `b`" &
                                        " SET   `a`.`vl_classe_tensao` = `b`.`valor`" &
                                        ", `a`.`ds_classe_tensao` = `b`.`descricao`" &
                                        " WHERE `a`.`id_classe_tensao` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`tipo_meio_isolante` `b`" &
                                        " SET   `a`.`sg_meio_isolante` = `b`.`sigla`" &
                                        ", `a`.`ds_meio_isolante` = `b`.`descricao`" &
                                        " WHERE `a`.`id_meio_isolante` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`tipo_capacidade_elo_fusivel` `b`" &
                                        " SET   `a`.`sg_capacidade_elo_fusivel` = `b`.`sigla`" &
                                        ", `a`.`ds_capacidade_elo_fusivel` = `b`.`descricao`" &
                                        " WHERE `a`.`id_capacidade_elo_fusivel` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`tipo_corrente` `b`" &
                                        " SET   `a`.`vl_tipo_corrente` = `b`.`valor`" &
                                        ", `a`.`ds_tipo_corrente` = `b`.`descricao`" &
                                        " WHERE `a`.`id_tipo_corrente` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`interrupcao_assimetrica` `b`" &
                                        " SET   `a`.`vl_interrupcao_assimetrica` = `b`.`valor`" &
                                        ", `a`.`ds_interrupcao_assimetrica` = `b`.`descricao`" &
                                        " WHERE `a`.`id_interrupcao_assimetrica` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_del` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`tipo_fase_conexao` `b`" &
                                        " SET   `a`.`sg_tipo_fase_conexao` = `b`.`sigla`" &
                                        ", `a`.`ds_tipo_fase_conexao` = `b`.`descricao`" &
                                        " WHERE `a`.`id_tipo_fase_conexao` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' The last three updates fill the distribution table's feeder,
                                ' owner and maker text, using ids that were NULL when no match was
                                ' found in the loop.
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_dlo` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`alimentador` `b`" &
                                        " SET   `a`.`sg_alimentador` = `b`.`sigla`" &
                                        ", `a`.`ds_alimentador` = `b`.`descricao`" &
                                        " WHERE `a`.`id_alimentador` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_dlo` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`proprietario` `b`" &
                                        " SET   `a`.`sg_proprietario` = `b`.`sigla`" &
                                        ", `a`.`ds_proprietario` = `b`.`descricao`" &
                                        " WHERE `a`.`id_proprietario` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                _SQL = "UPDATE " & Clas_Main.Integracao.BD_Falcon & ".`eq_seccionador_dlo` `a`, " & Clas_Main.Integracao.BD_Falcon & ".`fabricante` `b`" &
                                        " SET   `a`.`sg_fabricante` = `b`.`sigla`" &
                                        ", `a`.`ds_fabricante` = `b`.`descricao`" &
                                        " WHERE `a`.`id_fabricante` = `b`.`id` "
                                Clas_MySQL.Adodb_Connection.Execute(_SQL)
                                Mod_Head.Progress_Bars(pgb_Update, tsslblPerc_Update, tsslblInfo_Update, 1, 0)
                                ' COMMIT is reached only after all 14 updates succeed, so an
                                ' exception anywhere in the loop or in the updates leaves the
                                ' previous MySQL contents in place.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")
                            End If
                            ' Closed only when it was open; on the exception path it is not closed
                            ' here but only released in Finally.
                            .Close()
                        End If
                    End With
                    ' Shown whenever no exception was raised once the source was read, also when
                    ' no rows were found.
                    MsgBox("OK")
                End If
            End If
        Catch ex As Exception
            ' This undoes the work done since START TRANSACTION, deletes included. The
            ' AUTO_INCREMENT reset was already committed by the ALTER TABLE.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            ' The message shows only ex.Message, not which row or step failed.
            MessageBox.Show("Erro: " & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on every path, including after an exception or a failed connect.
            _Recordset_Servico = Nothing
            ' Called even when Connect_Oracle returned False or threw an exception.
            Clas_Oracle.Disconnect_Oracle()
        End Try
    End Sub
End Class
