' Copies consumer units from an Oracle source into the Falcon MySQL tables, turning each source
' row into one main record and one distribution-location record. Importa_Un_Consumidor opens the
' Oracle connection and reads each unit joined with its migration row. It normalises phases,
' dates, group, status and VIP flags, then looks up converted codes and the transformer, network
' and address identifiers. It builds both INSERT statements by string concatenation. The id
' generated by the first insert keys the second, and all inserts share one MySQL transaction that
' is committed after the last row or rolled back on any exception.
Imports Objetos = Falcon_Dic.Clas_Objetos
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sys


Partial Public Module ModImportacao

#Region "Un_Consumidor"

    ''' <summary>
    ''' Runs the whole import and reports progress through the passed status controls and warning
    ''' box. It returns True when the query succeeds, including when it returns no rows, and False
    ''' when the connection or query fails or any exception is raised.
    ''' </summary>
    Public Function Importa_Un_Consumidor(ByRef txt_avisos As TextBox,
                                          ByRef Barra_Progresso As ToolStripProgressBar,
                                          ByRef Percentural As ToolStripStatusLabel,
                                          ByRef Informativo As ToolStripStatusLabel) As Boolean

        Dim Retorno As Boolean = True

        Dim Idt_uc As Double = 0.0
        Dim Idt_pn As Double = 0.0

        Dim Posicao As Integer = 0
        Dim Angulo_uc As Integer = 0
        Dim Angulo_texto As Integer = 0
        Dim Texto As String = ""
        Dim Nome As String = ""

        Dim Idt_it As Double = 0.0
        Dim Idt_ri As Double = 0.0

        Dim CoordenadaX As Double = 0.0
        Dim CoordenadaY As Double = 0.0
        Dim Tx As Double = 0.0
        Dim Ty As Double = 0.0
        Dim Arquivo_simbolo As String = ""

        Dim Tensao_nominal As Double = 0.0
        Dim Fases As String = ""
        Dim Neutro As String = ""
        Dim Dt_Instalacao As Date = Nothing
        Dim Dt_cadastro As Date = Nothing
        Dim Dt_Instalacao_ramal As Date = Nothing

        Dim Grupo As String = ""
        Dim Idt_classe As Double = 0.0
        Dim Idt_subclasse As Double = 0.0
        Dim Idt_tarifa As String = ""
        Dim Ligado As String = ""
        Dim Idt_regiao As Double = 0.0
        Dim Idt_bairro As Double = 0.0
        Dim Idt_rua As Double = 0.0
        Dim Nr_endereco As String = ""
        Dim Complemento_endereco As String = ""
        Dim Ativacao_servico_essencial As String = ""
        Dim Possui_micro_geracao As String = ""
        Dim Possui_geracao_sazonal As String = ""


        Dim Demanda_contratada_np As Double = 0.0
        Dim Demanda_contratada_fp As Double = 0.0
        Dim Demanda_contratada As Double = 0.0

        Dim Un_consumidor As Double = 0.0

        Dim Idt_tipo_fase As Double = 0.0
        Dim Idt_tensao As Double = 0.0
        Dim Idt_grupo_tensao As Double = 0.0
        Dim idt_tipo_classe As Double = 0.0
        Dim idt_tipo_classe_sub As Double = 0.0
        Dim Idt_grupo_tarifario As Double = 0.0
        Dim Idt_situacao As Double = 0.0
        Dim Idt_posicao As Double = 0.0
        Dim idt_tipo_posicao As Double = 0.0
        Dim idt_tipo_unidade_consumidor As Double = 0.0
        Dim idt_tipo_vip As Double = 0.0
        Dim Vip_comercial As Integer = 0
        Dim Vip_tecnico As Integer = 0

        ' Starts from the module-level value, but every row overwrites it with the value found
        ' through that row's transformer.
        Dim Id_conjunto_eletrico As Double = idbl_id_conjunto_eletrico
        Dim Un_transformdor As Double = 0.0
        Dim Id_subestacao As Double = 0.0
        Dim id_Alimentador As Double = 0.0
        Dim Id_ponto_notavel As Double = 0.0
        Dim Id_regiao As Double = 0.0
        Dim Idt_uf As Double = 0.0
        Dim Idt_cidade As Double = 0.0
        Dim Idt_distrito As Double = 0.0
        Dim Idt_bairro_end As Double = 0.0
        Dim Idt_logradouro As Double = 0.0

        Dim Zona As String = ""
        Dim Livro As String = ""
        Dim Conta As String = ""

        ' Fixed at 4 and never changed, so every inserted row gets the same value in this
        ' position.
        Dim Idt_tipo_unidade_consumidor_sub As Double = 4

        Dim SQL As String = ""

        ' Rst drives the main loop. Rst_ag is reused for the per-unit demand lookup, so the two
        ' recordsets must stay separate while the loop is running.
        Dim Rst As New ADODB.Recordset
        Dim Rst_ag As New ADODB.Recordset

        Try

            Seta_Avisos(txt_avisos, "Importando unidade consumidor")

            ' DISTINCT with ORDER BY IDUC keeps the rows in ascending unit id order, which is the
            ' order the target ids are generated in. The three dates come back as 'YYYY-MM-DD
            ' HH24:MI:SS' text and are converted when they are assigned to Date variables below.
            SQL = "SELECT DISTINCT"
            SQL &= "  I.IDUC"
            SQL &= ", I.IDPONTOSC"
            SQL &= ", I.POSICAO"
            SQL &= ", I.ANGULO_UC"
            SQL &= ", I.ANGULO_TEXTO"
            SQL &= ", I.TEXTO"
            SQL &= ", I.NOME"
            SQL &= ", I.IDITRANSFOR"
            SQL &= ", I.IDREGIAO IDREGIAO_IDITRANSFOR"
            SQL &= ", I.COORDENADAX"
            SQL &= ", I.COORDENADAY"
            SQL &= ", (SELECT T.X FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) TX"
            SQL &= ", (SELECT T.Y FROM TABLE(SDO_UTIL.GETVERTICES(I.SIMBOLO)) T WHERE T.ID = 1) TY"
            SQL &= ", I.ARQ_SIMBOLO ARQUIVO_SIMBOLO"
            SQL &= ", U.TENSAO_NOMINAL"
            SQL &= ", U.FASE"
            SQL &= ", U.NEUTRO"
            SQL &= ", TO_CHAR(U.DT_INSTALACAO,'YYYY-MM-DD HH24:MI:SS') DT_INSTALACAO"
            SQL &= ", TO_CHAR(U.DATA_CADASTRO,'YYYY-MM-DD HH24:MI:SS') DATA_CADASTRO"
            SQL &= ", TO_CHAR(I.DATA_INST_RAMAL,'YYYY-MM-DD HH24:MI:SS') DATA_INST_RAMAL"
            SQL &= ", U.GRUPO"
            SQL &= ", U.IDCLASSE"
            SQL &= ", U.IDSUBCLASSE"
            SQL &= ", U.IDTARIFA"
            SQL &= ", U.LIGADO"
            SQL &= ", U.IDREGIAO"
            SQL &= ", U.IDBAIRRO"
            SQL &= ", U.IDRUA"
            SQL &= ", U.NUMERO_ENDERECO"
            SQL &= ", U.CEP"
            SQL &= ", U.COMPLEMENTO"
            SQL &= ", U.SERVICO_ESSENCIAL"
            SQL &= ", U.MICRO_GERACAO"
            SQL &= ", U.SAZONAL"
            SQL &= " FROM E2.UC U"
            SQL &= "    , E2.UC_MIG I"
            ' TX/TY are taken from the first vertex of the symbol geometry, so the symbol adds no
            ' rows. A unit with no symbol geometry gets NULL in TX/TY. Every row returned here is
            ' written as a separate pair of inserts.
            SQL &= " WHERE U.IDUC = I.IDUC "
            SQL &= " ORDER BY I.IDUC ASC"

            ' Reads go through the Oracle connection, while every write goes through
            ' Adodb_Connection, the MySQL side that uses backtick-quoted names.
            If Connect_Oracle(Oracle_Driver, Oracle_Tnsnames, Oracle_User_Name, Oracle_Password) Then

                If Query_Consult_Oracle(SQL, Rst, False, True) Then

                    With Rst
                        If .State = ADODB.ObjectStateEnum.adStateOpen Then
                            ' With zero rows no transaction is started and nothing is written, and
                            ' Retorno keeps its initial True.
                            If .RecordCount > 0 Then
                                ' Sets the bar range from 0 to the row count; each pass of the
                                ' loop advances it by one.
                                Progress_Bars(Barra_Progresso, Percentural, Informativo, 0, .RecordCount)
                                ' One transaction covers all rows. A failure on any row reaches
                                ' the Catch, and the ROLLBACK there undoes the rows already
                                ' inserted instead of leaving a partial import.
                                Adodb_Connection.Execute("START TRANSACTION")

                                Do While Not .EOF

                                    ' Each NULL field is replaced by a neutral default (0, empty
                                    ' text, "N" or "B") so the later comparisons and
                                    ' concatenations never see DBNull.
                                    Idt_uc = IIf(IsDBNull(.Fields("IDUC").Value), 0, .Fields("IDUC").Value)
                                    Idt_pn = IIf(IsDBNull(.Fields("IDPONTOSC").Value), 0, .Fields("IDPONTOSC").Value)

                                    Posicao = IIf(IsDBNull(.Fields("POSICAO").Value), 0, .Fields("POSICAO").Value)
                                    Angulo_uc = IIf(IsDBNull(.Fields("ANGULO_UC").Value), 0, .Fields("ANGULO_UC").Value)
                                    Angulo_texto = IIf(IsDBNull(.Fields("ANGULO_TEXTO").Value), 0, .Fields("ANGULO_TEXTO").Value)
                                    Texto = IIf(IsDBNull(.Fields("TEXTO").Value), "", .Fields("TEXTO").Value)
                                    Nome = IIf(IsDBNull(.Fields("NOME").Value), "", .Fields("NOME").Value)

                                    Idt_it = IIf(IsDBNull(.Fields("IDITRANSFOR").Value), 0, .Fields("IDITRANSFOR").Value)
                                    Idt_ri = IIf(IsDBNull(.Fields("IDREGIAO_IDITRANSFOR").Value), 0, .Fields("IDREGIAO_IDITRANSFOR").Value)

                                    CoordenadaX = IIf(IsDBNull(.Fields("COORDENADAX").Value), 0, .Fields("COORDENADAX").Value)
                                    CoordenadaY = IIf(IsDBNull(.Fields("COORDENADAY").Value), 0, .Fields("COORDENADAY").Value)
                                    Tx = IIf(IsDBNull(.Fields("TX").Value), 0, .Fields("TX").Value)
                                    Ty = IIf(IsDBNull(.Fields("TY").Value), 0, .Fields("TY").Value)
                                    Arquivo_simbolo = IIf(IsDBNull(.Fields("ARQUIVO_SIMBOLO").Value), "", .Fields("ARQUIVO_SIMBOLO").Value)

                                    Tensao_nominal = IIf(IsDBNull(.Fields("TENSAO_NOMINAL").Value), 0, .Fields("TENSAO_NOMINAL").Value)
                                    Fases = IIf(IsDBNull(.Fields("FASE").Value), "", .Fields("FASE").Value)
                                    ' A missing neutral flag counts as "N", so NULL neutral leaves
                                    ' the phase text unchanged.
                                    Neutro = IIf(IsDBNull(.Fields("NEUTRO").Value), "N", .Fields("NEUTRO").Value)
                                    ' Any existing "N" is removed before one is appended, so the
                                    ' neutral ends up last exactly once. For example, "AB" becomes
                                    ' "ABN" and "ANB" also becomes "ABN".
                                    If Neutro = "S" Then
                                        Fases = Fases.Replace("N", "") & "N"
                                    End If

                                    Fases = Ajusta_Fases_Padrao(Fases)

                                    ' A NULL date becomes Nothing, which for a Date is the minimum
                                    ' value 01/01/0001.
                                    Dt_Instalacao = IIf(IsDBNull(.Fields("DT_INSTALACAO").Value), Nothing, .Fields("DT_INSTALACAO").Value)
                                    Dt_cadastro = IIf(IsDBNull(.Fields("DATA_CADASTRO").Value), Nothing, .Fields("DATA_CADASTRO").Value)

                                    Dt_Instalacao_ramal = IIf(IsDBNull(.Fields("DATA_INST_RAMAL").Value), Nothing, .Fields("DATA_INST_RAMAL").Value)

                                    ' Any installation date on or before 1901, including the
                                    ' Nothing placeholder, is replaced by the branch installation
                                    ' date. If that is also NULL, the value stays Nothing and
                                    ' dt_conexao is written as NULL.
                                    If Dt_Instalacao <= DateValue("01/01/1901").Date Then
                                        Dt_Instalacao = Dt_Instalacao_ramal
                                    End If

                                    ' A NULL group is treated as "B". This makes the unit type 1
                                    ' and the tension group 3, and it skips the demand lookup.
                                    Grupo = IIf(IsDBNull(.Fields("GRUPO").Value), "B", .Fields("GRUPO").Value)
                                    Idt_classe = IIf(IsDBNull(.Fields("IDCLASSE").Value), 0, .Fields("IDCLASSE").Value)
                                    Idt_subclasse = IIf(IsDBNull(.Fields("IDSUBCLASSE").Value), 0, .Fields("IDSUBCLASSE").Value)
                                    Idt_tarifa = IIf(IsDBNull(.Fields("IDTARIFA").Value), "", .Fields("IDTARIFA").Value)
                                    ' A NULL connection flag counts as not connected, giving
                                    ' situation 2 and position 5 below.
                                    Ligado = IIf(IsDBNull(.Fields("LIGADO").Value), "N", .Fields("LIGADO").Value)
                                    Idt_regiao = IIf(IsDBNull(.Fields("IDREGIAO").Value), 0, .Fields("IDREGIAO").Value)
                                    Idt_bairro = IIf(IsDBNull(.Fields("IDBAIRRO").Value), 0, .Fields("IDBAIRRO").Value)
                                    Idt_rua = IIf(IsDBNull(.Fields("IDRUA").Value), 0, .Fields("IDRUA").Value)
                                    Nr_endereco = IIf(IsDBNull(.Fields("NUMERO_ENDERECO").Value), "", .Fields("NUMERO_ENDERECO").Value)
                                    Complemento_endereco = IIf(IsDBNull(.Fields("COMPLEMENTO").Value), "", .Fields("COMPLEMENTO").Value)

                                    Ativacao_servico_essencial = IIf(IsDBNull(.Fields("SERVICO_ESSENCIAL").Value), "N", .Fields("SERVICO_ESSENCIAL").Value)
                                    Possui_micro_geracao = IIf(IsDBNull(.Fields("MICRO_GERACAO").Value), "N", .Fields("MICRO_GERACAO").Value)
                                    Possui_geracao_sazonal = IIf(IsDBNull(.Fields("SAZONAL").Value), "N", .Fields("SAZONAL").Value)

                                    ' The demand values are reset on every row so a group A value
                                    ' cannot carry over to the next unit.
                                    Demanda_contratada_np = 0
                                    Demanda_contratada_fp = 0
                                    Demanda_contratada = 0

                                    ' Contracted demand is looked up only for group A. For every
                                    ' other unit the demand stays 0, so the demand-based VIP rule
                                    ' can only fire for group A.
                                    If Grupo = "A" Then
                                        ' The ORDER BY sits inside a subquery because Oracle
                                        ' applies ROWNUM before ordering at the same level. The
                                        ' outer ROWNUM=1 therefore picks the most recent ANO_MES.
                                        SQL = "SELECT * FROM (SELECT QTDE_CONTRATADA_NP, QTDE_CONTRATADA_FP FROM E2.UC_DEMANDA WHERE IDUC = " & Idt_uc & " ORDER BY ANO_MES DESC) WHERE ROWNUM=1"

                                        If Query_Consult_Oracle(SQL, Rst_ag, False, True) Then

                                            With Rst_ag
                                                If .State = ADODB.ObjectStateEnum.adStateOpen Then
                                                    If .RecordCount > 0 Then
                                                        Demanda_contratada_np = IIf(IsDBNull(.Fields("QTDE_CONTRATADA_NP").Value), 0, .Fields("QTDE_CONTRATADA_NP").Value)
                                                        Demanda_contratada_fp = IIf(IsDBNull(.Fields("QTDE_CONTRATADA_FP").Value), 0, .Fields("QTDE_CONTRATADA_FP").Value)
                                                        ' Total demand is peak plus off-peak. For example,
                                                        ' 300 + 250 = 550, which is above the 500 threshold
                                                        ' used later for VIP type 2.
                                                        Demanda_contratada = Demanda_contratada_np + Demanda_contratada_fp
                                                    End If
                                                    .Close()
                                                End If
                                            End With

                                        End If

                                    End If


                                    ' The first choice for zone, book and account is the packed
                                    ' zlc value already stored for this unit in the LinkCenter uc
                                    ' table, matched by id_antigo.
                                    Zona = GetValorCampoTabela("zlc", Integracao.BD_LinkCenter & ".`uc`", "`id_antigo` = " & Idt_uc, "", False)

                                    If Zona.Trim.Length > 0 Then
                                        ' Livro and Conta are cut from the full text before Zona
                                        ' is shortened, so this order must be kept. For
                                        ' "12345678901" the result is Zona "123", Livro "45" and
                                        ' Conta "678901".
                                        Livro = Mid(Zona, 4, 2)
                                        Conta = Mid(Zona, 6, 6)
                                        Zona = Left(Zona, 3)
                                    End If

                                    ' Runs when there is no LinkCenter value, and also when the
                                    ' packed value was only blanks. The zone comes from the city
                                    ' and the book from the district, each left-padded with zeros.
                                    ' For example, zone "7" becomes "007" and book "5" becomes
                                    ' "05"; the account is then derived from the padded pair.
                                    If Zona.Trim.Length = 0 Then
                                        Zona = Right("000" & GetValorCampoTabela("zona", "cep_nss.cidade", "id_antigo=" & Idt_regiao, "000", False), 3)
                                        Livro = Right("00" & GetValorCampoTabela("livro", "cep_nss.bairro", "id_antigo=" & Idt_bairro, "00", False), 2)
                                        Conta = Get_Zona_Livro_Conta("un_consumidor", Zona, Livro)
                                    End If

                                    ' Each source code is mapped through a conversion table. A
                                    ' result of 0 is written as NULL in the insert.
                                    Idt_tipo_fase = Get_Sub_Tabelas_Conversao(Objetos.CO_Table_Tipo_Fase_Conexao, Fases, 0)
                                    Idt_tensao = Get_Sub_Tabelas_Conversao("tipo_tensao_consumidor", Tensao_nominal, 0)
                                    ' Group A maps to tension group 2 and everything else to 3.
                                    ' This comparison trims the group, while the other group
                                    ' checks compare it exactly.
                                    Idt_grupo_tensao = IIf(Grupo.Trim = "A", 2, 3)
                                    idt_tipo_classe = Get_Sub_Tabelas_Conversao(Objetos.CO_Table_Tipo_Classe, Idt_classe, 0)
                                    ' The subclass key combines class and subclass with a hyphen.
                                    ' For example, class 2 and subclass 5 give the key "2-5".
                                    idt_tipo_classe_sub = Get_Sub_Tabelas_Conversao(Objetos.CO_Table_Tipo_Classe_Sub, Idt_classe & "-" & Idt_subclasse, 0)
                                    Idt_grupo_tarifario = Get_Sub_Tabelas_Conversao(Objetos.CO_Table_Tipo_Grupo_Tarifario, Idt_tarifa, 0)

                                    Idt_situacao = If(Ligado = "S", 1, 2)
                                    Idt_posicao = If(Ligado = "S", 1, 5)

                                    idt_tipo_posicao = 1
                                    idt_tipo_unidade_consumidor = 0

                                    ' Group B is type 1 and any other group is type 3. A non-B
                                    ' unit with seasonal generation becomes type 5 if it has peak
                                    ' demand and type 4 otherwise.
                                    If Grupo = "B" Then
                                        idt_tipo_unidade_consumidor = 1
                                    Else
                                        idt_tipo_unidade_consumidor = 3
                                        If Possui_geracao_sazonal = "S" Then
                                            If Demanda_contratada_np > 0 Then
                                                idt_tipo_unidade_consumidor = 5
                                            Else
                                                idt_tipo_unidade_consumidor = 4
                                            End If
                                        End If
                                    End If

                                    ' The VIP rules run in order and the last one that matches
                                    ' sets the type. The effective priority from highest to lowest
                                    ' is: demand above 500 (2), essential service (3), group A
                                    ' (4), micro or seasonal generation (5), otherwise 1. For
                                    ' example, a group A unit with essential service ends with
                                    ' type 3.
                                    idt_tipo_vip = 1

                                    Vip_comercial = 0
                                    Vip_tecnico = 0

                                    If Possui_micro_geracao = "S" Or Possui_geracao_sazonal = "S" Then
                                        Vip_comercial = 1
                                        Vip_tecnico = 1
                                        idt_tipo_vip = 5
                                    End If
                                    If Grupo = "A" Then
                                        Vip_comercial = 1
                                        Vip_tecnico = 1
                                        idt_tipo_vip = 4
                                    End If
                                    If Ativacao_servico_essencial = "S" Then
                                        Vip_comercial = 1
                                        Vip_tecnico = 1
                                        idt_tipo_vip = 3
                                    End If
                                    If Demanda_contratada > 500 Then
                                        Vip_comercial = 1
                                        Vip_tecnico = 1
                                        idt_tipo_vip = 2
                                    End If

                                    ' The transformer is looked up by "transformer-region" text,
                                    ' first with the migration row's region and then with the
                                    ' unit's own region. For example, transformer 1234 and region
                                    ' 7 give "1234-7".
                                    Un_transformdor = Get_Un_Transformador_Seldavio(Idt_it & "-" & Idt_ri)
                                    If Un_transformdor = 0 Then
                                        Un_transformdor = Get_Un_Transformador_Seldavio(Idt_it & "-" & Idt_regiao)
                                    End If

                                    ' The network set, substation and feeder all come from the
                                    ' transformer. A unit with no transformer match passes 0 here,
                                    ' and whatever comes back is written as NULL unless it is
                                    ' positive.
                                    Id_conjunto_eletrico = Get_Id_Conjunto_Eletrico_Un_Transformador(Un_transformdor)
                                    Id_subestacao = Get_Id_Subestacao_Un_Transformador(Un_transformdor)
                                    id_Alimentador = Get_id_alimentador_Un_Transformador(Un_transformdor)

                                    ' Without a source notable point the unit takes its
                                    ' transformer's point. The region is then always derived from
                                    ' whichever point was chosen.
                                    If Idt_pn = 0 Then
                                        Id_ponto_notavel = Get_Id_Ponto_Notavel_Un_Transformador(Un_transformdor)
                                    Else
                                        Id_ponto_notavel = Get_Ponto_Notavel(Idt_pn)
                                    End If
                                    Id_regiao = Get_Ponto_Notavel_Regiao(Id_ponto_notavel)

                                    ' The address chain is resolved in order: state, then city and
                                    ' district, then neighbourhood and street. Each later lookup
                                    ' needs the state found first.
                                    Idt_uf = Get_Uf(Idt_regiao, idbl_id_uf)
                                    Idt_cidade = Get_Cidade(Idt_regiao, Idt_uf, 0)
                                    Idt_distrito = Get_Distrito(Idt_regiao, Idt_uf, 0)

                                    Idt_bairro_end = Get_Bairro(Idt_bairro, Idt_regiao, Idt_regiao, Idt_uf, 0)
                                    Idt_logradouro = Get_Logradouro(Idt_rua, Idt_bairro, Idt_regiao, Idt_regiao, Idt_uf, 0)

                                    ' The values below are appended in the same positional order
                                    ' as this column list. Adding or removing a column needs a
                                    ' matching change at the same position in the values.
                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & Objetos.CO_Table_Un_Consumidor _
                                        & "( " _
                                        & "`descricao`, `dt_conexao`" _
                                        & ", `id_tipo_fase_conexao`, `id_tipo_tensao`, `id_tipo_grupo_tensao`, `id_tipo_classe`, `id_tipo_classe_sub`, `id_tipo_grupo_tarifario`" _
                                        & ", `id_situacao_un_consumidor`, `id_posicao_un_consumidor`, `id_tipo_unidade_consumidor`, `id_tipo_posto_horario`,`id_tipo_sistema_atendimento`, `id_tipo_vip`, `vip_comercial`, `vip_tecnico`" _
                                        & ", `zona`, `livro`, `conta`" _
                                        & ", `f_nox`, `f_noy`, `d_nox`, `d_noy`, `d_angulo`, `t_angulo`" _
                                        & ", `texto`" _
                                        & ", `arquivo_simbologia`" _
                                        & ", `id_antigo`, `dt_cadastro`, `padrao`, `ativo`, `id_usuario`, `ds_usuario`, `data_hora_usuario`" _
                                        & ") VALUES("
                                    ' Every text value goes through Set_String_MySql and is
                                    ' wrapped in quotes; numeric values are appended as they are.
                                    SQL &= "'" & Set_String_MySql(Nome, False) & "',"
                                    If Dt_Instalacao <> Nothing Then
                                        SQL &= "'" & Set_Date_MySql(Dt_Instalacao, True) & "',"
                                    Else
                                        SQL &= "NULL,"
                                    End If

                                    ' Converted ids that are 0 or negative are written as NULL
                                    ' rather than 0.
                                    SQL &= IIf(Idt_tipo_fase > 0, Idt_tipo_fase, "NULL") & ","
                                    SQL &= IIf(Idt_tensao > 0, Idt_tensao, "NULL") & ","
                                    SQL &= IIf(Idt_grupo_tensao > 0, Idt_grupo_tensao, "NULL") & ","
                                    SQL &= IIf(idt_tipo_classe > 0, idt_tipo_classe, "NULL") & ","
                                    SQL &= IIf(idt_tipo_classe_sub > 0, idt_tipo_classe_sub, "NULL") & ","
                                    SQL &= IIf(Idt_grupo_tarifario > 0, Idt_grupo_tarifario, "NULL") & ","

                                    SQL &= IIf(Idt_situacao > 0, Idt_situacao, "NULL") & ","
                                    SQL &= IIf(Idt_posicao > 0, Idt_posicao, "NULL") & ","
                                    SQL &= IIf(idt_tipo_posicao > 0, idt_tipo_posicao, "NULL") & ","
                                    SQL &= IIf(idt_tipo_unidade_consumidor > 0, idt_tipo_unidade_consumidor, "NULL") & ","
                                    SQL &= IIf(Idt_tipo_unidade_consumidor_sub > 0, Idt_tipo_unidade_consumidor_sub, "NULL") & ","
                                    SQL &= IIf(idt_tipo_vip > 0, idt_tipo_vip, "NULL") & ","
                                    ' Both VIP flags are always set together, so each is 0 or 1
                                    ' and the two are equal.
                                    SQL &= Vip_tecnico & "," & Vip_comercial & ",'" & Set_String_MySql(Zona, False) & "','" & Set_String_MySql(Livro, False) & "','" & Set_String_MySql(Conta, False) & "',"
                                    SQL &= Set_Double_MySql(Tx) & ","
                                    SQL &= Set_Double_MySql(Ty) & ","
                                    SQL &= Set_Double_MySql(CoordenadaX) & ","
                                    SQL &= Set_Double_MySql(CoordenadaY) & ","
                                    SQL &= Angulo_uc & ","
                                    SQL &= Angulo_texto & ","
                                    SQL &= "'" & Set_String_MySql(Texto, False) & "',"

                                    SQL &= "'" & Set_String_MySql(Arquivo_simbolo, False) & "',"

                                    ' The source unit id is stored as id_antigo. The zone lookup
                                    ' above finds the LinkCenter row by this same column.
                                    SQL &= Idt_uc & ","
                                    If Dt_cadastro <> Nothing Then
                                        SQL &= "'" & Set_Date_MySql(Dt_cadastro, True) & "',"
                                    Else
                                        ' A unit with no registration date gets the MySQL server
                                        ' time at insert.
                                        SQL &= "CURRENT_TIMESTAMP()" & ","
                                    End If

                                    ' Writes 0 and 1 into padrao and ativo. The text appended next
                                    ' must supply the three remaining user columns before the
                                    ' closing parenthesis.
                                    SQL &= "0, 1"
                                    SQL &= Set_User_Table_Name(User_Table_Insert, "") & ");"

                                    Adodb_Connection.Execute(SQL)

                                    ' Must run right after the main insert and before any other
                                    ' insert on this connection. The id it returns becomes the key
                                    ' of the _dlo row.
                                    Un_consumidor = Get_Last_Insert_ID(Objetos.CO_Table_Un_Consumidor, "")

                                    SQL = "INSERT INTO " & Integracao.BD_Falcon & "." & Objetos.CO_Table_Un_Consumidor & "_dlo(" _
                                        & "`id`, `id_distribuidora`, `id_conjunto_eletrico`, `id_subestacao`, `id_alimentador`, `id_un_transformador`, `id_regiao`, `id_ponto_notavel`, `posicao`" _
                                        & ", `id_uf`, `id_cidade`, `id_distrito`, `id_bairro`, `id_logradouro`, `nr_endereco`, `complemento_endereco`" _
                                        & ") VALUES("
                                    SQL &= Un_consumidor & ","
                                    ' The distributor is the same module-level value for every
                                    ' row.
                                    SQL &= IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","
                                    SQL &= IIf(Id_conjunto_eletrico > 0, Id_conjunto_eletrico, "NULL") & ","
                                    SQL &= IIf(Id_subestacao > 0, Id_subestacao, "NULL") & ","
                                    SQL &= IIf(id_Alimentador > 0, id_Alimentador, "NULL") & ","
                                    SQL &= IIf(Un_transformdor > 0, Un_transformdor, "NULL") & ","
                                    SQL &= IIf(Id_regiao > 0, Id_regiao, "NULL") & ","
                                    SQL &= IIf(Id_ponto_notavel > 0, Id_ponto_notavel, "NULL") & ","
                                    ' The source position is written through the numeric
                                    ' formatter, with NULL treated as 0 when it was read.
                                    SQL &= Set_Double_MySql(Posicao) & ","
                                    SQL &= IIf(Idt_uf > 0, Idt_uf, "NULL") & ","
                                    SQL &= IIf(Idt_cidade > 0, Idt_cidade, "NULL") & ","
                                    SQL &= IIf(Idt_distrito > 0, Idt_distrito, "NULL") & ","
                                    SQL &= IIf(Idt_bairro_end > 0, Idt_bairro_end, "NULL") & ","
                                    SQL &= IIf(Idt_logradouro > 0, Idt_logradouro, "NULL") & ","
                                    SQL &= "'" & Set_String_MySql(Nr_endereco, False) & "',"
                                    SQL &= "'" & Set_String_MySql(Complemento_endereco, False) & "');"

                                    Adodb_Connection.Execute(SQL)

                                    ' Moving to the next record before updating the bar means the
                                    ' bar counts completed rows.
                                    .MoveNext()

                                    Progress_Bars(Barra_Progresso, Percentural, Informativo, 1, 0)
                                Loop

                                ' Reached only after every row's two inserts have succeeded.
                                Adodb_Connection.Execute("COMMIT")

                                Seta_Avisos(txt_avisos, "[OK] Importação da unidade consumidor finaliza.")

                                Retorno = True

                            End If
                            ' Closes the main recordset whether or not it returned rows.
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

            ' Returning from inside Try still runs the Finally block, so the Oracle connection is
            ' closed on this path too.
            Return Retorno

        Catch ex As Exception
            ' The message prefers the newest Oracle driver error, then the newest MySQL error,
            ' then the exception text. It always appends the last SQL built, which points to the
            ' failing statement or row.
            If Adodb_Connection_Oracle.Errors.Count > 0 Then
                Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors(Adodb_Connection_Oracle.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
            Else
                If Adodb_Connection.Errors.Count > 0 Then
                    Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors(Adodb_Connection.Errors.Count - 1).Description & vbNewLine & "SQL: " & SQL)
                Else
                    Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & SQL)
                End If
            End If

            ' Rolls back every insert since START TRANSACTION, so a failed import leaves none of
            ' its rows in the target tables.
            Adodb_Connection.Execute("ROLLBACK")

            Return False
        Finally
            Rst = Nothing
            ' Runs on every exit path, so each call leaves the Oracle connection closed.
            Disconnect_Oracle()
        End Try

    End Function

#End Region

End Module
