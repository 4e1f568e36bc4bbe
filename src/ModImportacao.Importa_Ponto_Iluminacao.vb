' Reads every distinct lamp row from an Oracle table and writes each one into a MySQL database as
' a lighting point spread over three tables: a main row, a "_del" row of equipment type codes and
' a "_dlo" row of network and location links. Source codes are turned into target ids through
' conversion-table lookups. The network and address ids all come from the notable point that the
' lamp's IDPONTOSC resolves to. All inserts of one run share a single MySQL transaction, committed
' after the last row or rolled back when an exception is raised. Progress and messages go to the
' caller's text box and status-bar controls, and the Oracle connection is closed in the Finally
' block on every exit path.
Imports ADODB
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.Clas_Estrutura
Imports Falcon_Sup

Partial Module ModImportacao
    ''' <summary>
    ''' Returns False when connecting or querying Oracle fails or any exception is raised. Otherwise
    ''' it returns True, including when the query yields no rows. The ByRef controls are only
    ''' written to, for messages and progress.
    ''' </summary>
    Public Function Importa_Ponto_Iluminacao(ByRef txt_avisos As TextBox, ByRef Barra_Progresso As ToolStripProgressBar, ByRef Percentural As ToolStripStatusLabel, ByRef Informativo As ToolStripStatusLabel) As Boolean
        ' Starting at True means an empty result, or a recordset that is not open, ends as success
        ' with nothing written.
        Dim _Return As Boolean = True
        Dim _Idlampada As Double = 0
        Dim _Idkitiluminacao As String = ""
        Dim _Idrele As Double = 0
        Dim _Potencia As Double = 0
        Dim _Idtipolampada As String = ""
        Dim _Fase As String = ""
        Dim _Qtde As Integer = 0
        Dim _Idpontosc As Double = 0
        Dim _Posicao As Integer = 0
        Dim _Idproprietario As String = ""
        Dim _Partida As String = ""
        Dim _Controle As String = ""
        Dim _Angulo As Integer = 0
        Dim _Texto As String = ""
        Dim _Arq_Simbolo As String = ""
        ' Midnight of the default date equals Nothing for a Date, which is what the "<> Nothing"
        ' tests on the insert read as "no date".
        Dim _Data_Implantacao As Date = #12:00:00 AM#
        Dim _Data_Hora As Date = #12:00:00 AM#
        Dim _Modelo_Reator As Integer = 0
        Dim _Ligada24 As String = ""
        Dim _Iduc As Double = 0
        Dim _X As Double = 0
        Dim _Y As Double = 0
        Dim _Id_Ponto_Iluminacao As Double = 0
        Dim _Id_Tipo_Grupo_Tensao As Double = 0
        Dim _Id_Tipo_Classe As Double = 0
        Dim _Id_Tipo_Classe_Sub As Double = 0
        Dim _Id_Tipo_Grupo_Tarifario As Double = 0
        Dim _Id_Situacao_Ponto_Iluminacao As Double = 0
        Dim _Id_Posicao_Ponto_Iluminacao As Double = 0
        Dim _Id_Tipo_Fase_Conexao As Double = 0
        Dim _Id_Tipo_Tensao As Double = 0
        Dim _Id_Tipo_Partida As Double = 0
        Dim _Id_Tipo_Potencia_Iluminacao As Double = 0
        Dim _Id_Tipo_Controle As Double = 0
        Dim _Id_Tipo_Lampada As Double = 0
        Dim _Id_Tipo_Braco_Luminaria As Double = 0
        Dim _Id_Tipo_Luminaria As Double = 0
        Dim _Id_Distribuidora As Double = 0
        ' Seeded from the module-level value, but each row overwrites it with the value derived
        ' from its notable point.
        Dim _Id_Conjunto_Eletrico As Double = idbl_id_conjunto_eletrico
        Dim _Id_Subestacao As Double = 0
        Dim _Id_Alimentador As Double = 0
        Dim _Id_Un_Transformador As Double = 0
        Dim _Id_Ponto_Notavel As Double = 0
        Dim _Id_Tipo_Sistema_Atendimento As Double = 0
        Dim _Id_Proprietario As Double = 0
        Dim _Id_Regiao As Double = 0
        Dim _Id_Uf As Double = 0
        Dim _Id_Cidade As Double = 0
        Dim _Id_Distrito As Double = 0
        Dim _Id_Bairro As Double = 0
        Dim _Id_Logradouro As Double = 0
        Dim _Qtd_Lampada As Double = 4
        Dim _Sql As String = ""
        ' Released in the Finally block whatever path the function takes.
        Dim _RecordSet As New ADODB.Recordset

        Try
            'Mensagem de aviso
            Seta_Avisos(txt_avisos, "Importando ponto de iluminação")

            ' The numbered trailing comments count the selected columns, but fields are read by
            ' alias below, not by position. Any alias renamed here must also be renamed in the
            ' .Fields calls. Dates come back as text in a fixed format, and the VB assignment
            ' converts that text to Date implicitly.
            _Sql = "SELECT DISTINCT"
            _Sql += "  I.IDLAMPADA"                     '1
            _Sql += ", I.IDKITILUMINACAO"               '2
            _Sql += ", I.IDRELE"                        '3
            _Sql += ", I.POTENCIA"                      '4
            _Sql += ", I.IDTIPOLAMPADA"                 '5
            _Sql += ", I.FASE"                          '6
            _Sql += ", I.QTDE"                          '7
            _Sql += ", I.IDPONTOSC"                     '8
            _Sql += ", I.POSICAO"                       '9
            _Sql += ", I.IDPROPRIETARIO"                '10
            _Sql += ", I.PARTIDA"                       '11
            _Sql += ", I.CONTROLE"                      '12
            _Sql += ", I.ANGULO"                        '13
            _Sql += ", I.TEXTO"                         '14
            _Sql += ", I.ARQ_SIMBOLO"                   '15
            _Sql += ", TO_CHAR(I.DATA_IMPLANTACAO,'YYYY-MM-DD HH24:MI:SS') DATA_IMPLANTACAO" '16
            _Sql += ", TO_CHAR(I.DATA_HORA,'YYYY-MM-DD HH24:MI:SS') DATA_HORA" '17
            _Sql += ", I.MODELO_REATOR"                 '18
            _Sql += ", I.LIGADA24"                      '19
            _Sql += ", I.IDUC"                          '20
            ' Both subqueries expand the same SIMBOLO geometry separately, so changing which
            ' vertex is read means changing both T.ID filters together.
            _Sql += ", (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAX" '21
            _Sql += ", (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) COORDENADAY" '22

            _Sql += " FROM E2.LAMPADAS I "
            ' The coordinates are taken from the first vertex of SIMBOLO, so each lamp gives one
            ' row. A lamp with no symbol geometry gets NULL coordinates.
            _Sql += " ORDER BY I.IDLAMPADA ASC"
            ' The credentials come from Clas_Oracle. On failure, only a message is shown and False
            ' is returned, and MySQL is never touched.
            If Clas_Oracle.Connect_Oracle(Clas_Oracle.Oracle_Driver, Clas_Oracle.Oracle_Tnsnames, Clas_Oracle.Oracle_User_Name, Clas_Oracle.Oracle_Password) = True Then
                'Faz a consulta
                If Clas_Oracle.Query_Consult_Oracle(_Sql, _RecordSet, False, True) = True Then
                    With _RecordSet
                        ' When the recordset is not open, nothing is imported, the recordset is
                        ' not closed and the function still returns True.
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' RecordCount also becomes the progress bar maximum, and each loop
                            ' pass advances the bar by one.
                            If .RecordCount > 0 Then
                                'Incia a barra de progresso
                                Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                'Iniciando o bloco de transação
                                Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
                                ' Each pass runs inside the transaction opened just above and
                                ' issues three INSERTs. The main one must come first, because its
                                ' generated id keys the other two.
                                While Not .EOF
                                    'Id da base
                                    _Idlampada = IIf(IsDBNull(.Fields("IDLAMPADA").Value), 0, .Fields("IDLAMPADA").Value)
                                    _Idkitiluminacao = IIf(IsDBNull(.Fields("IDKITILUMINACAO").Value), "", .Fields("IDKITILUMINACAO").Value)
                                    _Idrele = IIf(IsDBNull(.Fields("IDRELE").Value), 0, .Fields("IDRELE").Value)
                                    _Potencia = IIf(IsDBNull(.Fields("POTENCIA").Value), 0, .Fields("POTENCIA").Value)
                                    _Idtipolampada = IIf(IsDBNull(.Fields("IDTIPOLAMPADA").Value), "", .Fields("IDTIPOLAMPADA").Value)
                                    _Fase = IIf(IsDBNull(.Fields("FASE").Value), "", .Fields("FASE").Value)
                                    ' The phase is normalized through Ajusta_Fases_Padrao before
                                    ' it serves as the key of the phase conversion lookup, so that
                                    ' lookup sees the adjusted text, not the raw column.
                                    _Fase = Ajusta_Fases_Padrao(_Fase)
                                    _Qtde = IIf(IsDBNull(.Fields("QTDE").Value), 0, .Fields("QTDE").Value)
                                    _Idpontosc = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)
                                    _Posicao = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                                    _Idproprietario = IIf(IsDBNull(.Fields("IDPROPRIETARIO").Value), "", .Fields("IDPROPRIETARIO").Value)
                                    _Partida = IIf(IsDBNull(.Fields("PARTIDA").Value), "", .Fields("PARTIDA").Value)
                                    _Controle = IIf(IsDBNull(.Fields("CONTROLE").Value), "", .Fields("CONTROLE").Value)
                                    _Angulo = IIf(IsDBNull(.Fields("ANGULO").Value), 0, .Fields("ANGULO").Value)
                                    _Texto = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    _Arq_Simbolo = IIf(IsDBNull(.Fields("ARQ_SIMBOLO").Value), "", .Fields("ARQ_SIMBOLO").Value)
                                    ' The TO_CHAR text is converted to Date here. A NULL becomes
                                    ' the default Date, so dt_conexao is later written as NULL.
                                    _Data_Implantacao = IIf(IsDBNull(.Fields("DATA_IMPLANTACAO").Value), Nothing, .Fields("DATA_IMPLANTACAO").Value)
                                    _Data_Hora = IIf(IsDBNull(.Fields("DATA_HORA").Value), Nothing, .Fields("DATA_HORA").Value)
                                    _Modelo_Reator = IIf(IsDBNull(.Fields("MODELO_REATOR").Value), 0, .Fields("MODELO_REATOR").Value)
                                    _Ligada24 = IIf(IsDBNull(.Fields("LIGADA24").Value), "", .Fields("LIGADA24").Value)
                                    _Iduc = IIf(IsDBNull(.Fields("IDUC").Value), 0, .Fields("IDUC").Value)
                                    ' A lamp with NULL coordinates is placed at 0,0 instead of
                                    ' being skipped.
                                    _X = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    _Y = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)

                                    ' These target codes are fixed for every lamp, whatever the
                                    ' source row holds. All are positive, so each is written as a
                                    ' value, never NULL.
                                    _Id_Tipo_Grupo_Tensao = 3
                                    _Id_Tipo_Classe = 7
                                    _Id_Tipo_Classe_Sub = 31
                                    _Id_Tipo_Grupo_Tarifario = 14
                                    _Id_Situacao_Ponto_Iluminacao = 1
                                    _Id_Posicao_Ponto_Iluminacao = 3

                                    'Converte o código do banco original em código do banco Sgdb
                                    _Id_Tipo_Fase_Conexao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Fase_Conexao, _Fase, 0)
                                    ' Left at 0, so id_tipo_tensao is always inserted as NULL.
                                    _Id_Tipo_Tensao = 0
                                    _Id_Tipo_Partida = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Eq_Partida_Iluminacao, _Partida, 0)
                                    ' The key joins power and lamp type with a dash: power 150 and
                                    ' type "A" give "150-A". The Double is turned into text under
                                    ' the current culture, so a fractional power may show a comma
                                    ' separator.
                                    _Id_Tipo_Potencia_Iluminacao = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Potencia_Iluminacao, _Potencia & "-" & _Idtipolampada, 0)
                                    _Id_Tipo_Controle = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Controle_Iluminacao, _Controle, 0)
                                    _Id_Tipo_Lampada = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Lampada, _Idtipolampada, 0)
                                    _Id_Tipo_Braco_Luminaria = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Braco_Luminaria, _Idkitiluminacao, 0)
                                    ' Left at 0, so id_tipo_luminaria is always inserted as NULL.
                                    _Id_Tipo_Luminaria = 0
                                    ' The transformer, electrical set, substation, feeder, region
                                    ' and address ids below are all looked up from this notable
                                    ' point. Every one of those links therefore depends on this
                                    ' single lookup.
                                    _Id_Ponto_Notavel = Get_Ponto_Notavel(_Idpontosc)
                                    ' The four network lookups take both the notable point and the
                                    ' lamp's position.
                                    _Id_Un_Transformador = Get_Id_Un_Transformador_Segmento_Baixa_Tensao(_Id_Ponto_Notavel, _Posicao)
                                    _Id_Conjunto_Eletrico = Get_Id_Conjunto_Eletrico_Segmento_Baixa_Tensao(_Id_Ponto_Notavel, _Posicao)
                                    _Id_Subestacao = Get_Id_Subestacao_Segmento_Baixa_Tensao(_Id_Ponto_Notavel, _Posicao)
                                    _Id_Alimentador = Get_id_alimentador_Segmento_Baixa_Tensao(_Id_Ponto_Notavel, _Posicao)
                                    _Id_Tipo_Sistema_Atendimento = 3
                                    ' Unlike the other conversion calls, this one passes 1 as the
                                    ' third argument.
                                    _Id_Proprietario = Get_Sub_Tabelas_Conversao(CO_Table_Proprietario, _Idproprietario, 1)
                                    _Id_Regiao = Get_Ponto_Notavel_Regiao(_Id_Ponto_Notavel)
                                    _Id_Uf = Get_Cep_Id_Uf_Ponto_Notavel(_Id_Ponto_Notavel)
                                    _Id_Cidade = Get_Cep_Id_Cidade_Ponto_Notavel(_Id_Ponto_Notavel)
                                    _Id_Distrito = Get_Cep_Id_Distrito_Ponto_Notavel(_Id_Ponto_Notavel)
                                    _Id_Bairro = Get_Cep_Id_Bairro_Ponto_Notavel(_Id_Ponto_Notavel)
                                    _Id_Logradouro = Get_Cep_Id_Logradouro_Ponto_Notavel(_Id_Ponto_Notavel)

                                    ' Values are appended in exactly the column order listed here.
                                    ' Adding or moving a column needs its value added at the same
                                    ' place in the VALUES text.
                                    _Sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & _
                                        "(`sigla`, `descricao`, `dt_conexao`, `id_tipo_grupo_tensao`, `id_tipo_classe`, `id_tipo_classe_sub`, `id_tipo_grupo_tarifario`, " & _
                                        "`id_situacao_ponto_iluminacao`, `id_posicao_ponto_iluminacao`, " & _
                                        "`id_tipo_sistema_atendimento`, `lampada_medicao`, `qt_lampadas`, `qt_ligadas`, " & _
                                        "`f_nox`, `f_noy`, `t_nox`, `t_noy`, " & _
                                        "`d_angulo`, `t_angulo`, `texto`, `arquivo_simbologia`, " & _
                                        "`dt_cadastro`, `id_antigo`, `padrao`, `ativo`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) " & _
                                        "VALUES("
                                    _Sql += "'','',"                                                                                'sigla, descricao
                                    ' A real implantation date is formatted through Set_Date_MySql
                                    ' and quoted, and the default Date is written as NULL.
                                    If _Data_Implantacao <> Nothing Then _Sql += "'" & Clas_Main.Set_Date_MySql(_Data_Implantacao, True) & "'," _
                                    Else _Sql += "NULL,"                                                                          'dt_conexao
                                    ' A positive id is written as a number and anything else as
                                    ' the literal NULL: 3 gives "3," and 0 gives "NULL,". IIf
                                    ' returns an Object, which the "&" turns into text.
                                    _Sql += IIf(_Id_Tipo_Grupo_Tensao > 0, _Id_Tipo_Grupo_Tensao, "NULL") & ","                     'id_tipo_grupo_tensao
                                    _Sql += IIf(_Id_Tipo_Classe > 0, _Id_Tipo_Classe, "NULL") & ","                                 'id_tipo_classe
                                    _Sql += IIf(_Id_Tipo_Classe_Sub > 0, _Id_Tipo_Classe_Sub, "NULL") & ","                         'id_tipo_classe_sub
                                    _Sql += IIf(_Id_Tipo_Grupo_Tarifario > 0, _Id_Tipo_Grupo_Tarifario, "NULL") & ","               'id_tipo_grupo_tarifario
                                    _Sql += IIf(_Id_Situacao_Ponto_Iluminacao > 0, _Id_Situacao_Ponto_Iluminacao, "NULL") & ","     'id_situacao_iluminacao
                                    _Sql += IIf(_Id_Posicao_Ponto_Iluminacao > 0, _Id_Posicao_Ponto_Iluminacao, "NULL") & ","     'id_posicao_iluminacao
                                    _Sql += IIf(_Id_Tipo_Sistema_Atendimento > 0, _Id_Tipo_Sistema_Atendimento, "NULL") & ","       'id_tipo_sistema_atendimento
                                    _Sql += "0, "                                                                                   'lampada_medicao
                                    ' The same source quantity fills both lamp counts, so a NULL
                                    ' QTDE stores 0 in each.
                                    _Sql += _Qtde & ", "                                                                            'qt_lampadas
                                    _Sql += _Qtde & ", "                                                                            'qt_ligadas
                                    ' Both coordinate pairs receive the same X and Y, and both
                                    ' angle columns below receive the same _Angulo.
                                    _Sql += Clas_Main.Set_Double_MySql(_X) & ","                                                   'f_nox double NULL,
                                    _Sql += Clas_Main.Set_Double_MySql(_Y) & ","                                                   'f_noy double NULL,
                                    _Sql += Clas_Main.Set_Double_MySql(_X) & ","                                                   't_nox double NULL,
                                    _Sql += Clas_Main.Set_Double_MySql(_Y) & ","                                                   't_noy double NULL,
                                    _Sql += Clas_Main.Set_Double_MySql(_Angulo) & ","                                              'd_angulo double NULL,
                                    _Sql += Clas_Main.Set_Double_MySql(_Angulo) & ","                                              't_angulo double NULL,
                                    _Sql += "'', "                                                                                  'texto varchar(255) NULL,
                                    ' The symbol file name is the only source text in this
                                    ' statement. It passes through Set_String_MySql before being
                                    ' quoted.
                                    _Sql += "'" & Clas_Main.Set_String_MySql(_Arq_Simbolo, False) & "', "                           'arquivo_simbologia varchar(255) NULL,
                                    ' When DATA_HORA is missing, dt_cadastro falls back to the
                                    ' MySQL server's current timestamp.
                                    If _Data_Hora <> Nothing Then _Sql += "'" & Clas_Main.Set_Date_MySql(_Data_Hora, True) & "'," _
                                    Else _Sql += "CURRENT_TIMESTAMP()," 'dt_cadastro
                                    ' The source IDLAMPADA is stored in id_antigo, which ties each
                                    ' new row back to its Oracle lamp.
                                    _Sql += _Idlampada & ","                                                                        'id_tabela_antiga int DEFAULT NULL
                                    ' No comma follows "0, 1", so the text from
                                    ' Set_User_Table_Name has to supply the separator and the last
                                    ' three values for the statement to parse.
                                    _Sql += "0, 1"                                                                                  'padrao bool DEFAULT 0, ativo bool DEFAULT 1,
                                    _Sql += Mod_Head.Set_User_Table_Name(Mod_Head.User_Table_Insert, "") & ");"                      'id_usuario, ds_usuario, date
                                    ' This runs on the shared MySQL connection, inside the open
                                    ' transaction.
                                    Clas_MySQL.Adodb_Connection.Execute(_Sql)
                                    'Recebendo o id da gerado pela sequence 
                                    _Id_Ponto_Iluminacao = Mod_Hand.Get_Last_Insert_ID(CO_Table_Ponto_Iluminacao, "")

                                    'Preenche a tabela de detalhes materiais 
                                    _Sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_del(" & _
                                        "`id`, `id_tipo_fase_conexao`, `id_tipo_tensao`, `id_tipo_eq_partida_iluminacao`, " & _
                                        "`id_tipo_potencia_iluminacao`, `id_tipo_controle_iluminacao`, `id_tipo_lampada`, " & _
                                        "`id_tipo_braco_luminaria`, `id_tipo_luminaria`) " & _
                                        "VALUES("
                                    ' The "_del" row shares its id with the main row, so the two
                                    ' stay one-to-one.
                                    _Sql += _Id_Ponto_Iluminacao & ","
                                    _Sql += IIf(_Id_Tipo_Fase_Conexao > 0, _Id_Tipo_Fase_Conexao, "NULL") & ","             'id_tipo_fase_conexao
                                    _Sql += IIf(_Id_Tipo_Tensao > 0, _Id_Tipo_Tensao, "NULL") & ","                         'id_tipo_tensao
                                    _Sql += IIf(_Id_Tipo_Partida > 0, _Id_Tipo_Partida, "NULL") & ","                       'id_tipo_eq_partida_iluminacao
                                    _Sql += IIf(_Id_Tipo_Potencia_Iluminacao > 0, _Id_Tipo_Potencia_Iluminacao, "NULL") & "," 'id_tipo_potencia_iluminacao
                                    _Sql += IIf(_Id_Tipo_Controle > 0, _Id_Tipo_Controle, "NULL") & ","                     'id_tipo_controle_iluminacao
                                    _Sql += IIf(_Id_Tipo_Lampada > 0, _Id_Tipo_Lampada, "NULL") & ","                       'id_tipo_lampada
                                    _Sql += IIf(_Id_Tipo_Braco_Luminaria > 0, _Id_Tipo_Braco_Luminaria, "NULL") & ","       'id_tipo_braco_luminaria
                                    _Sql += IIf(_Id_Tipo_Luminaria > 0, _Id_Tipo_Luminaria, "NULL") & ");"                  'id_tipo_luminaria
                                    Clas_MySQL.Adodb_Connection.Execute(_Sql)

                                    'Preenche a tabela de Dlo 
                                    _Sql = "INSERT INTO " & Clas_Main.Integracao.BD_Falcon & "." & CO_Table_Ponto_Iluminacao & "_dlo(" & _
                                        "`id`, `id_distribuidora`, `id_conjunto_eletrico`, `id_subestacao`, `id_alimentador`, `id_un_transformador`, `id_proprietario`, `id_regiao`, `id_ponto_notavel`, `posicao`) " & _
                                        "VALUES("
                                    _Sql += _Id_Ponto_Iluminacao & ","
                                    ' The distributor comes from a module-level value and is the
                                    ' same for every lamp.
                                    _Sql += IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","             'id_distribuidora
                                    _Sql += IIf(_Id_Conjunto_Eletrico > 0, _Id_Conjunto_Eletrico, "NULL") & ","             'id_conjunto_eletrico
                                    _Sql += IIf(_Id_Subestacao > 0, _Id_Subestacao, "NULL") & ","                           'id_subestacao
                                    _Sql += IIf(_Id_Alimentador > 0, _Id_Alimentador, "NULL") & ","                         'id_alimentador 
                                    _Sql += IIf(_Id_Un_Transformador > 0, _Id_Un_Transformador, "NULL") & ","               'id_un_transformador
                                    _Sql += IIf(_Id_Proprietario > 0, _Id_Proprietario, "NULL") & ","                       'id_proprietario 
                                    _Sql += IIf(_Id_Regiao > 0, _Id_Regiao, "NULL") & ","                                   'id_regiao
                                    _Sql += IIf(_Id_Ponto_Notavel > 0, _Id_Ponto_Notavel, "NULL") & ","                     'id_ponto_notavel
                                    ' The position goes through Set_Double_MySql instead of the ">
                                    ' 0" test, so a position of 0 is stored as 0, not NULL.
                                    _Sql += Clas_Main.Set_Double_MySql(_Posicao) & ");"                                   'posicao
                                    Clas_MySQL.Adodb_Connection.Execute(_Sql)

                                    ' Moves to the next row before the bar is advanced. A failure
                                    ' in this row's inserts therefore leaves the bar one step
                                    ' short.
                                    .MoveNext()
                                    'Responsável pelo avanço da barra de progresso
                                    Mod_Head.Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                End While
                                ' The single COMMIT after the loop makes every row of the run
                                ' become visible together. An exception anywhere in the loop
                                ' reaches the ROLLBACK below instead.
                                Clas_MySQL.Adodb_Connection.Execute("COMMIT")
                                'Mensagem de aviso
                                Seta_Avisos(txt_avisos, "Importação do ponto de iluminação finaliza.")
                                _Return = True
                            End If
                            ' Only reached for an open recordset. The Finally block then drops the
                            ' reference.
                            .Close()
                        End If
                    End With
                Else
                    'Mensagem de saida
                    Seta_Avisos(txt_avisos, "Não foi possível consultar.")
                    ' The query failed, so no transaction was started and nothing was written.
                    _Return = False
                End If
            Else
                'Mensagem de saida
                Seta_Avisos(txt_avisos, "Não foi possível conectar.")
                _Return = False
            End If
            ' Returning from inside Try still runs the Finally block before control leaves.
            Return _Return
        Catch ex As Exception
            ' The latest error is reported: the Oracle connection's error list is checked first,
            ' then MySQL's, then the exception message. With Errors.Count of 2, index 1 is shown,
            ' together with the SQL text held at the time of failure.
            If Clas_Oracle.Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_Oracle.Adodb_Connection_Oracle.Errors(Clas_Oracle.Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
            ElseIf Clas_MySQL.Adodb_Connection.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Clas_MySQL.Adodb_Connection.Errors(Clas_MySQL.Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & _Sql)
            Else
                Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & _Sql)
            End If
            ' Undoes every insert of this run made since START TRANSACTION, then returns False.
            Clas_MySQL.Adodb_Connection.Execute("ROLLBACK")
            Return False
        Finally
            ' Runs on every exit path. It drops the recordset and disconnects Oracle, while the
            ' MySQL connection is not closed here.
            _RecordSet = Nothing
            Clas_Oracle.Disconnect_Oracle()
        End Try
    End Function

End Module
