' Copies meter records from an Oracle source into a MySQL database, turning each source row into
' four linked rows. One Oracle query joins each meter with its model and consumer unit. Each row
' is read with nulls replaced by defaults, and its codes are mapped to target ids through fixed
' tables or lookup helpers. A main row is inserted first, and its generated id then keys the _del,
' _dlo and _pat rows. All inserts share one MySQL transaction, committed after the last row and
' rolled back on any exception, and the Oracle connection is closed on every exit.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Oracle
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Partial Public Module ModImportacao
	''' <summary>
	''' Returns True when the import commits, and also when the query gives a recordset that is not
	''' open or has no rows. Returns False when connecting, querying or any statement fails. The
	''' ByRef controls only receive messages and progress.
	''' </summary>
	Public Function Importa_Eq_Medidor(ByRef txt_avisos As TextBox, _
																	 ByRef Barra_Progresso As System.Windows.Forms.ToolStripProgressBar, _
																	 ByRef Percentural As System.Windows.Forms.ToolStripStatusLabel, _
																	 ByRef Informativo As System.Windows.Forms.ToolStripStatusLabel) As Boolean
		Dim bl_return As Boolean = True
		Dim id_medidor As Double
		Dim id_medidor_del As Double
		Dim classe As Integer
		Dim ds_marca As String = ""
		Dim ds_modelo As String = ""
		Dim digitos As Integer
		Dim tipo_local As String = ""
		Dim fase As String = ""
		Dim numero_fases As Integer
		Dim grandeza_medida As Integer
		Dim dispositivo As Integer
		Dim meio_comunicacao As Integer
		Dim tensao_nominal As String = ""
		Dim corrente_nominal As String = ""
		Dim corrente_maxima As String = ""
		' A null source date leaves these variables at Nothing, the default Date, and later code
		' tests them with <> Nothing to choose NULL or a fallback.
		Dim dt_fabricacao As Date
		Dim dt_cadastro As Date
		Dim dt_desativacao As Date
		Dim id_material As Double
		Dim dt_ligacao_kwh As Date
		Dim contante As Double
		Dim id_tipo_unidade As Double
		Dim id_tipo_eq_medidor As Double
		Dim id_marca_eq_medidor As Double
		Dim id_proprietario As Double
		Dim id_regiao As Double
		Dim id_tipo_instalacao As Double
		Dim id_situacao_eq_medidor As Double
		Dim id_tipo_fase_conexao_eq_medidor_del As Double
		Dim id_tipo_fase_polo As Double
		Dim id_grandeza_medida_eq_medidor As Double
		Dim id_modulo_corte_eq_medidor As Double
		Dim id_modulo_display_eq_medidor As Double
		Dim id_tipo_comunicacao_eq_medidor As Double
		Dim id_tipo_tensao As Double
		Dim id_tipo_corrente_eq_medidor_n As Double
		Dim id_tipo_corrente_eq_medidor_m As Double
		' Taken once from the module-level value, so every imported meter gets the same conjunto,
		' and a value of 0 or less writes NULL.
		Dim id_conjunto_eletrico As Double = idbl_id_conjunto_eletrico
		Dim Str_Sql As String = ""
		Dim Rst As New ADODB.Recordset

		Try
			'>>>> Iniciaiza Avisos
			'====>Inicializa Avisos
			Seta_Avisos(txt_avisos, "Importando equipamento medidor")

			'>>>> Faz selecao
			Str_Sql = "SELECT DISTINCT"
			Str_Sql = Str_Sql & "  MEDIDORES.IDMEDIDOR"
			Str_Sql = Str_Sql & ", MEDIDORES.CLASSE"
			Str_Sql = Str_Sql & ", MEDIDORES.IDMARCA"
			Str_Sql = Str_Sql & ", MODELOS_MEDIDOR.DESCRICAO DSMODELO"
			Str_Sql = Str_Sql & ", MEDIDORES.DIGITOS"
			Str_Sql = Str_Sql & ", MEDIDORES.LOCAL"
			Str_Sql = Str_Sql & ", UC.FASE"
			Str_Sql = Str_Sql & ", UC.NEUTRO"
			Str_Sql = Str_Sql & ", MEDIDORES.NUMERO_FASES"
			Str_Sql = Str_Sql & ", MEDIDORES.GRANDEZA_MEDIDA"
			Str_Sql = Str_Sql & ", MEDIDORES.DISPOSITIVO"
			Str_Sql = Str_Sql & ", MEDIDORES.MEIO_COMUNICACAO"
			Str_Sql = Str_Sql & ", MEDIDORES.TENSAO_NOMINAL"
			Str_Sql = Str_Sql & ", MEDIDORES.CORRENTE_NOMINAL"
			Str_Sql = Str_Sql & ", MEDIDORES.CORRENTE_MAXIMA"
			' Dates come back as 'YYYY-MM-DD HH24:MI:SS' text and are turned into Date when
			' assigned in the loop.
			Str_Sql = Str_Sql & ", TO_CHAR(MEDIDORES.DATA_FABRICACAO,'YYYY-MM-DD HH24:MI:SS') DATA_FABRICACAO"
			Str_Sql = Str_Sql & ", TO_CHAR(MEDIDORES.DATA_FABRICACAO,'YYYY-MM-DD HH24:MI:SS') DATA_CADASTRO"
			' The deactivation date is the latest send time in the scrap log for this meter, or
			' null when the meter has no log entry.
			Str_Sql = Str_Sql & ", TO_CHAR((SELECT MAX(MEDIDORES_SUCATA_LOG.DATAHORA_ENVIO) FROM E2.MEDIDORES_SUCATA_LOG WHERE MEDIDORES_SUCATA_LOG.IDMEDIDOR = MEDIDORES.IDMEDIDOR),'YYYY-MM-DD HH24:MI:SS') DATA_DESATIVACAO"
			Str_Sql = Str_Sql & ", TO_CHAR(UC.DT_LIGACAO_KWH,'YYYY-MM-DD HH24:MI:SS') DT_LIGACAO_KWH"
			Str_Sql = Str_Sql & ", MEDIDORES.IDMATERIAL"
			Str_Sql = Str_Sql & ", MEDIDORES.CONTANTE"
			Str_Sql = Str_Sql & ", MEDIDORES.IDMODELO"
			Str_Sql = Str_Sql & ", MEDIDORES.REDE"
			Str_Sql = Str_Sql & ", MEDIDORES.IDUC"
			Str_Sql = Str_Sql & ", MEDIDORES.RR"
			Str_Sql = Str_Sql & ", MEDIDORES.KD"
			Str_Sql = Str_Sql & ", MEDIDORES.SITUACAO"
			Str_Sql = Str_Sql & ", MEDIDORES.NO_DOCTO"
			Str_Sql = Str_Sql & ", MEDIDORES.INUTILIZADO"
			Str_Sql = Str_Sql & ", UC.DISJUNTOR"
			Str_Sql = Str_Sql & ", MEDIDORES.SUBCLASSE"
			Str_Sql = Str_Sql & ", MEDIDORES.ESPECIE"
			Str_Sql = Str_Sql & ", MEDIDORES.DT_TROCA_BATERIA"
			Str_Sql = Str_Sql & ", MEDIDORES.NUMERO_FIOS"
			Str_Sql = Str_Sql & ", MEDIDORES.KH_REATIVA"
			Str_Sql = Str_Sql & ", MEDIDORES.KH_ATIVA"
			Str_Sql = Str_Sql & ", MEDIDORES.TIPO_REGISTRADOR"
			Str_Sql = Str_Sql & ", MEDIDORES.RA"
			Str_Sql = Str_Sql & ", MEDIDORES.TIPO_SAIDA"
			Str_Sql = Str_Sql & ", MEDIDORES.PROTOCOLO"
			Str_Sql = Str_Sql & ", MEDIDORES.MODULOS"
			Str_Sql = Str_Sql & ", MEDIDORES.NUMERO_AFER"
			Str_Sql = Str_Sql & ", MEDIDORES.IDEMPRESA"
			Str_Sql = Str_Sql & ", (SELECT QTDE_UC FROM E2.UC_MIG WHERE UC_MIG.IDUC = UC.IDUC) QTDE_UC"
			Str_Sql = Str_Sql & ", UC.LEITURA_ATUAL_KWH"
			Str_Sql = Str_Sql & ", UC.LKWH_NP_AT"
			Str_Sql = Str_Sql & ", UC.LKWH_FP_AT"
			Str_Sql = Str_Sql & ", UC.LEIT_ATUAL_KWH_BRANCA_FP"
			Str_Sql = Str_Sql & ", UC.LEIT_ATUAL_KWH_BRANCA_INT"
			Str_Sql = Str_Sql & ", UC.LEIT_ATUAL_KWH_BRANCA_NP"
			Str_Sql = Str_Sql & " FROM E2.MEDIDORES"
			' LEFT JOINs keep meters that have no model or unit, and their DSMODELO, FASE and date
			' columns then arrive null and take the defaults below.
			Str_Sql = Str_Sql & " LEFT JOIN E2.MODELOS_MEDIDOR ON(MODELOS_MEDIDOR.IDMODELO = MEDIDORES.IDMODELO)"
			Str_Sql = Str_Sql & " LEFT JOIN E2.UC ON(UC.IDUC = MEDIDORES.IDUC)"
			Str_Sql = Str_Sql & " WHERE MEDIDORES.IDMEDIDOR >0"
			Str_Sql = Str_Sql & " ORDER BY MEDIDORES.IDMEDIDOR ASC"

			'>>>> Conecta no Oracle
			If Connect_Oracle(Oracle_Driver, _
												Oracle_Tnsnames, _
												Oracle_User_Name, _
												Oracle_Password) Then
				' The select runs on the Oracle connection while every insert goes through
				' Adodb_Connection, so the transaction covers only the target writes.
				If Query_Consult_Oracle(Str_Sql, Rst, False, True) Then
					With Rst
						' When the recordset is not open or holds no rows, nothing is inserted, no
						' transaction starts and bl_return stays True.
						If .State = ADODB.ObjectStateEnum.adStateOpen Then
							If .RecordCount > 0 Then
								'>>>> Inicializa Progress Bar
								Progress_Bars(Barra_Progresso, _
															Percentural, _
															Informativo, _
															0, _
															.RecordCount())
								'>>>> Start Transaction
								Adodb_Connection.Execute("START TRANSACTION")

								' Each pass loads one source row into the local variables, maps
								' its codes, runs four inserts in a fixed order, then advances and
								' steps the progress bar.
								Do While Not .EOF()
									'>>>> Carrega Campos
									id_medidor = IIf(IsDBNull(.Fields("IDMEDIDOR").Value()), 0, .Fields("IDMEDIDOR").Value())
									classe = IIf(IsDBNull(.Fields("CLASSE").Value()), 0, .Fields("CLASSE").Value())
									ds_marca = IIf(IsDBNull(.Fields("IDMARCA").Value()), "", .Fields("IDMARCA").Value())
									ds_modelo = IIf(IsDBNull(.Fields("DSMODELO").Value()), "", .Fields("DSMODELO").Value())
									digitos = IIf(IsDBNull(.Fields("DIGITOS").Value()), 0, .Fields("DIGITOS").Value())
									tipo_local = IIf(IsDBNull(.Fields("LOCAL").Value()), "", .Fields("LOCAL").Value())
									fase = IIf(IsDBNull(.Fields("FASE").Value()), "", .Fields("FASE").Value())
									' A missing NEUTRO counts as 'N', so no neutral is added.
									Dim neutro As String = IIf(IsDBNull(.Fields("NEUTRO").Value()), "N", .Fields("NEUTRO").Value())
									If neutro.Trim() = "S" Then
										' Any N already present is stripped before one N is
										' appended, so the neutral is never doubled: both 'AB' and
										' 'ABN' become 'ABN'.
										fase = fase.Replace("N", "") & "N"
									End If
									' This normalised phase text is what the phase-connection
									' lookup further down receives.
									fase = Ajusta_Fases_Padrao(fase)
									numero_fases = IIf(IsDBNull(.Fields("NUMERO_FASES").Value()), 0, .Fields("NUMERO_FASES").Value())
									grandeza_medida = IIf(IsDBNull(.Fields("GRANDEZA_MEDIDA").Value()), 0, .Fields("GRANDEZA_MEDIDA").Value())
									dispositivo = IIf(IsDBNull(.Fields("DISPOSITIVO").Value()), 0, .Fields("DISPOSITIVO").Value())
									meio_comunicacao = IIf(IsDBNull(.Fields("MEIO_COMUNICACAO").Value()), 0, .Fields("MEIO_COMUNICACAO").Value())
									tensao_nominal = IIf(IsDBNull(.Fields("TENSAO_NOMINAL").Value()), "", .Fields("TENSAO_NOMINAL").Value())
									corrente_nominal = IIf(IsDBNull(.Fields("CORRENTE_NOMINAL").Value()), "", .Fields("CORRENTE_NOMINAL").Value())
									corrente_maxima = IIf(IsDBNull(.Fields("CORRENTE_MAXIMA").Value()), "", .Fields("CORRENTE_MAXIMA").Value())
									' A non-null value is text in the query's date format and is
									' parsed into Date by implicit conversion.
									dt_fabricacao = IIf(IsDBNull(.Fields("DATA_FABRICACAO").Value()), Nothing, .Fields("DATA_FABRICACAO").Value())
									dt_cadastro = IIf(IsDBNull(.Fields("DATA_CADASTRO").Value()), Nothing, .Fields("DATA_CADASTRO").Value())
									dt_desativacao = IIf(IsDBNull(.Fields("DATA_DESATIVACAO").Value()), Nothing, .Fields("DATA_DESATIVACAO").Value())
									dt_ligacao_kwh = IIf(IsDBNull(.Fields("DT_LIGACAO_KWH").Value()), Nothing, .Fields("DT_LIGACAO_KWH").Value())
									id_material = IIf(IsDBNull(.Fields("IDMATERIAL").Value()), 0, .Fields("IDMATERIAL").Value())
									contante = IIf(IsDBNull(.Fields("CONTANTE").Value()), 0, .Fields("CONTANTE").Value())

									'>>>> Prepara dados
									id_material = Get_Conversao_Material_Almox(id_material)

									' The mapped ids are declared outside the loop, so each Select
									' Case block sets 0 for an unmatched code, which is written as
									' NULL, instead of keeping the previous row's value.
									Select Case classe
										' Class codes 1 to 6 map to a unit type and meter type
										' pair. For example, classe 3 gives unit 2 and meter type
										' 4, while classe 4 gives unit 2 and meter type 6.
										Case 1
											id_tipo_unidade = 4
											id_tipo_eq_medidor = 2
										Case 2
											id_tipo_unidade = 3
											id_tipo_eq_medidor = 1
										Case 3
											id_tipo_unidade = 2
											id_tipo_eq_medidor = 4
										Case 4
											id_tipo_unidade = 2
											id_tipo_eq_medidor = 6
										Case 5
											id_tipo_unidade = 1
											id_tipo_eq_medidor = 3
										Case 6
											id_tipo_unidade = 2
											id_tipo_eq_medidor = 5
										Case Else
											id_tipo_unidade = 0
											id_tipo_eq_medidor = 0
									End Select
									'Tipo Marca
									id_marca_eq_medidor = Get_Fabricante(ds_marca)
									'Proprietario
									id_proprietario = 1

									'Situacao
									Select Case tipo_local
										' Location letters map to situations: A gives 1, R gives
										' 3, M gives 4 and S gives 5, and the empty default for a
										' null LOCAL falls to Case Else.
										Case "A"
											id_situacao_eq_medidor = 1
										Case "R"
											id_situacao_eq_medidor = 3
										Case "S"
											id_situacao_eq_medidor = 5
										Case "M"
											id_situacao_eq_medidor = 4
										Case Else
											id_situacao_eq_medidor = 0
									End Select

									'Tipo Fase Conexao
									id_tipo_fase_conexao_eq_medidor_del = Get_Sub_Tabelas_Conversao(CO_Table_Tipo_Fase_Conexao, fase, 1)

									'Tipo Fases Polos
									Select Case numero_fases
										' The phase count is copied unchanged for 1 to 4, and any
										' other count, including the 0 default, falls to Case
										' Else.
										Case 1
											id_tipo_fase_polo = 1
										Case 2
											id_tipo_fase_polo = 2
										Case 3
											id_tipo_fase_polo = 3
										Case 4
											id_tipo_fase_polo = 4
										Case Else
											id_tipo_fase_polo = 0
									End Select

									'Grandeza Medida
									Select Case grandeza_medida
										Case 1
											id_grandeza_medida_eq_medidor = 1
										Case 2
											id_grandeza_medida_eq_medidor = 2
										Case 3
											id_grandeza_medida_eq_medidor = 3
										Case 4
											id_grandeza_medida_eq_medidor = 4
										' Code 10 is the only renumbered value and becomes 5,
										' while codes 1 to 4 keep their numbers.
										Case 10
											id_grandeza_medida_eq_medidor = 5
										Case Else
											id_grandeza_medida_eq_medidor = 0
									End Select

									'Modulo Corte
									Select Case dispositivo
										' Devices 1, 2 and 3 share cut module 2, and device 9 maps
										' to module 1.
										Case 1
											id_modulo_corte_eq_medidor = 2
										Case 2
											id_modulo_corte_eq_medidor = 2
										Case 3
											id_modulo_corte_eq_medidor = 2
										Case 9
											id_modulo_corte_eq_medidor = 1
										Case Else
											id_modulo_corte_eq_medidor = 0
									End Select

									'Modulo Display
									id_modulo_display_eq_medidor = 1

									'Tipo Comunicação
									Select Case meio_comunicacao
										' Several source codes collapse onto one target id: 3, 4
										' and 9 all become 7.
										Case 1
											id_tipo_comunicacao_eq_medidor = 5
										Case 2
											id_tipo_comunicacao_eq_medidor = 2
										Case 3
											id_tipo_comunicacao_eq_medidor = 7
										Case 4
											id_tipo_comunicacao_eq_medidor = 7
										Case 5
											id_tipo_comunicacao_eq_medidor = 1
										Case 6
											id_tipo_comunicacao_eq_medidor = 3
										Case 7
											id_tipo_comunicacao_eq_medidor = 4
										Case 8
											id_tipo_comunicacao_eq_medidor = 6
										Case 9
											id_tipo_comunicacao_eq_medidor = 7
										Case Else
											id_tipo_comunicacao_eq_medidor = 0
									End Select

									'Tipo Tensao
									id_tipo_tensao = Get_Sub_Tabelas_Conversao("tipo_tensao_medidor", tensao_nominal, 0)

									'Tipo Corrente Nominal
									id_tipo_corrente_eq_medidor_n = Get_Sub_Tabelas_Conversao("tipo_corrente_medidor", corrente_nominal, 0)

									'Tipo Corrente Máxima
									id_tipo_corrente_eq_medidor_m = Get_Sub_Tabelas_Conversao("tipo_corrente_medidor", corrente_maxima, 0)

									'>>>> Insere na tabela Eq Medidor
									Str_Sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor
									' The backtick that closes id_situacao_eq_medidor opens the
									' next fragment, so these two strings must be edited together.
									Str_Sql = Str_Sql & "(`sigla`, `descricao`, `id_tipo_unidade`, `id_tipo_eq_medidor`, `id_situacao_eq_medidor"
									Str_Sql = Str_Sql & "`, `id_grandeza_medida_eq_medidor`, `id_modulo_corte_eq_medidor`, `id_modulo_display_eq_medidor`, `id_tipo_comunicacao_eq_medidor`"
									Str_Sql = Str_Sql & ", `id_tipo_instalacao`, `novo_medicao`, `ctrl_upd`, `id_antigo`, `id_medicao`, `padrao`, `ativo`, `dt_cadastro`, `id_usuario`, `ds_usuario`, `data_hora_usuario`) VALUES ("
									' sigla puts the brand value before the meter id, and
									' id_antigo below puts it after. Brand 'X' and id 123 give
									' 'X123' and '123X'.
									Str_Sql = Str_Sql & "'" & Set_String_MySql(ds_marca & CStr(id_medidor), False) & "','',"	'`sigla`, `descricao`,
									' Each mapped id is written only when positive and otherwise
									' as the literal NULL, and the concatenation turns the IIf
									' result into text.
									Str_Sql = Str_Sql & IIf(id_tipo_unidade > 0, id_tipo_unidade, "NULL") & ","	'`id_tipo_unidade`, 
									Str_Sql = Str_Sql & IIf(id_tipo_eq_medidor > 0, id_tipo_eq_medidor, "NULL") & ","	'`id_tipo_eq_medidor`, 
									Str_Sql = Str_Sql & IIf(id_situacao_eq_medidor > 0, id_situacao_eq_medidor, "NULL") & ","	'`id_situacao_eq_medidor`, 
									Str_Sql = Str_Sql & IIf(id_grandeza_medida_eq_medidor > 0, id_grandeza_medida_eq_medidor, "NULL") & ","	'`id_grandeza_medida_eq_medidor`, 
									Str_Sql = Str_Sql & IIf(id_modulo_corte_eq_medidor > 0, id_modulo_corte_eq_medidor, "NULL") & ","	'`id_modulo_corte_eq_medidor`, 
									Str_Sql = Str_Sql & IIf(id_modulo_display_eq_medidor > 0, id_modulo_display_eq_medidor, "NULL") & ","	'`id_modulo_display_eq_medidor`, 
									Str_Sql = Str_Sql & IIf(id_tipo_comunicacao_eq_medidor > 0, id_tipo_comunicacao_eq_medidor, "NULL") & ","	'`id_tipo_comunicacao_eq_medidor`, 
									Str_Sql = Str_Sql & IIf(id_tipo_instalacao > 0, id_tipo_instalacao, "NULL") & ","	'`id_tipo_instalacao`, 
									Str_Sql = Str_Sql & "0,"	'`novo_medicao`, 
									Str_Sql = Str_Sql & "1,"	'`ctrl_upd`, 
									Str_Sql = Str_Sql & "'" & Set_String_MySql(CStr(id_medidor) & ds_marca, False) & "',"	'`id_antigo`, 
									Str_Sql = Str_Sql & "0,"	'`id_medicao`, 
									Str_Sql = Str_Sql & "0,1,"	'`padrao`, `ativo`, 
									' A missing registration date falls back to the server clock
									' through CURRENT_TIMESTAMP().
									If dt_cadastro <> Nothing Then
										Str_Sql = Str_Sql & "'" & Set_Date_MySql(dt_cadastro, True) & "'"	'`dt_cadastro`, 
									Else
										Str_Sql = Str_Sql & "CURRENT_TIMESTAMP()"	'`dt_cadastro`, 
									End If

									' No comma follows the dt_cadastro value, so the text returned
									' here must begin with one and supply the values for
									' id_usuario, ds_usuario and data_hora_usuario, the last three
									' listed columns.
									Str_Sql = Str_Sql & Set_User_Table_Name(User_Table_Insert, "") & ");"

									'>>>> Executa
									Adodb_Connection.Execute(Str_Sql)

									'>>>> Insere na tabela Eq Little Medidor Del
									id_medidor_del = Get_Last_Insert_ID(CO_Table_Eq_Medidor, "")
									' The id read right after the main insert keys the _del, _dlo
									' and _pat rows, so no other insert on this connection may run
									' between the main insert and that read.
									Str_Sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor & "_del (`id`, `id_tipo_fase_conexao`, `id_tipo_fases_polos`, " & _
										" `id_tipo_tensao`, `id_tipo_corrente_nominal`, `id_tipo_corrente_maxima`, `constante`, `constante_kwh_p`," & _
										" `constante_kwh_i`, `constante_kwh_fp`, `constante_kw_p`, `constante_kw_fp`, `constante_kvarh_p`, `constante_kvarh_fp`," & _
										" `constante_kvar_p`, `constante_kvar_fp`, `novo_medicao_del`,`ctrl_upd_del`) VALUES ("
									Str_Sql = Str_Sql & CStr(id_medidor_del) & ","
									Str_Sql = Str_Sql & IIf(id_tipo_fase_conexao_eq_medidor_del > 0, id_tipo_fase_conexao_eq_medidor_del, "NULL") & ","
									Str_Sql = Str_Sql & IIf(id_tipo_fase_polo > 0, id_tipo_fase_polo, "NULL") & ","
									Str_Sql = Str_Sql & IIf(id_tipo_tensao > 0, id_tipo_tensao, "NULL") & ","
									Str_Sql = Str_Sql & IIf(id_tipo_corrente_eq_medidor_n > 0, id_tipo_corrente_eq_medidor_n, "NULL") & ","
									Str_Sql = Str_Sql & IIf(id_tipo_corrente_eq_medidor_m > 0, id_tipo_corrente_eq_medidor_m, "NULL") & ","
									' The same constant fills all ten constante columns, from
									' constante through constante_kvar_fp.
									For i As Integer = 1 To 10
										Str_Sql = Str_Sql & Set_Double_MySql(contante) & ","
									Next
									' These two values close the row as novo_medicao_del 0 and
									' ctrl_upd_del 1.
									Str_Sql = Str_Sql & "0,1);"

									'>>>> Executa
									Adodb_Connection.Execute(Str_Sql)


									'>>>> Insere na tabela Eq Medidor Dlo
									Str_Sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor & "_dlo(`id`,`id_distribuidora`,`id_conjunto_eletrico`,`id_subestacao`,`id_alimentador`,`id_proprietario`,`id_regiao`," & _
										" `id_fabricante`,`modelo`,`nr_serie`, `nr_digitos`,`id_material_almox`," & _
										" `dt_fabricacao`,`dt_compra`,`dt_instalacao`, `dt_retirado`,`dt_movimentacao`,`dt_inspencao`,`dt_afericao`,`digital`," & _
										" `novo_medicao_dlo`,`ctrl_upd_dlo`) VALUES("
									Str_Sql = Str_Sql & CStr(id_medidor_del) & ","	'`id`,
									Str_Sql = Str_Sql & IIf(idbl_id_distribuidora > 0, idbl_id_distribuidora, "NULL") & ","	'`id_distribuidora`, 
									Str_Sql = Str_Sql & IIf(id_conjunto_eletrico > 0, id_conjunto_eletrico, "NULL") & ","	'`id_conjunto_eletrico`, 
									Str_Sql = Str_Sql & "NULL,"	'`id_subestacao`, 
									Str_Sql = Str_Sql & "NULL,"	'`id_alimentador`, 
									Str_Sql = Str_Sql & IIf(id_proprietario > 0, id_proprietario, "NULL") & ","	'`id_proprietario`, 
									Str_Sql = Str_Sql & IIf(id_regiao > 0, id_regiao, "NULL") & ","	'`id_regiao`, 
									Str_Sql = Str_Sql & IIf(id_marca_eq_medidor > 0, id_marca_eq_medidor, "NULL") & ","	'`id_fabricante`, 
									Str_Sql = Str_Sql & "'" & Set_String_MySql(ds_modelo, False) & "',"	'`modelo`, 
									' The meter id doubles as the serial number and is written
									' unquoted.
									Str_Sql = Str_Sql & CStr(id_medidor) & ","	'`nr_serie`, 
									Str_Sql = Str_Sql & CStr(digitos) & ","	'`nr_digitos`, 
									Str_Sql = Str_Sql & IIf(id_material > 0, id_material, "NULL") & ","	'`id_material_almox`, 
									If dt_fabricacao <> Nothing Then
										Str_Sql = Str_Sql & "'" & Set_Date_MySql(dt_fabricacao, True) & "',"	'`dt_fabricacao`, 
									Else
										Str_Sql = Str_Sql & "NULL,"	'`dt_fabricacao`, 
									End If
									Str_Sql = Str_Sql & "NULL,"	'`dt_compra`, 
									' The installation date prefers the connection date, then the
									' registration date, then NULL.
									If dt_ligacao_kwh <> Nothing Then
										Str_Sql = Str_Sql & "'" & Set_Date_MySql(dt_ligacao_kwh, True) & "',"	'`dt_instalacao`, 
									Else
										If dt_cadastro <> Nothing Then
											Str_Sql = Str_Sql & "'" & Set_Date_MySql(dt_cadastro, True) & "',"	'`dt_instalacao`, 
										Else
											Str_Sql = Str_Sql & "NULL,"	'`dt_instalacao`, 
										End If
									End If
									If dt_desativacao <> Nothing Then
										Str_Sql = Str_Sql & "'" & Set_Date_MySql(dt_desativacao, True) & "',"	'`dt_retirado`, 
									Else
										Str_Sql = Str_Sql & "NULL,"	'`dt_retirado`, 
									End If
									If dt_cadastro <> Nothing Then
										Str_Sql = Str_Sql & "'" & Set_Date_MySql(dt_cadastro, True) & "',"	'`dt_movimentacao`, 
									Else
										Str_Sql = Str_Sql & "NULL,"	'`dt_movimentacao`, 
									End If
									Str_Sql = Str_Sql & "NULL,"	'`dt_inspencao`, 
									Str_Sql = Str_Sql & "NULL,"	'`dt_afericao`,
									' These three values fill digital, novo_medicao_dlo and
									' ctrl_upd_dlo.
									Str_Sql = Str_Sql & "0,0,1);"

									'>>>> Executa
									Adodb_Connection.Execute(Str_Sql)

									'>>>> Insere na tabela Eq Medidor PAT
									Str_Sql = "INSERT INTO " & Integracao.BD_Falcon & "." & CO_Table_Eq_Medidor & "_pat ( `id`, `odi`, `ti`," & _
										" `ds_ti`, `cm`, `ds_cm`, `tuc`, `ds_tuc`, `a1`, `ds_a1`, `a2`, `ds_a2`, `a3`, `ds_a3`, `a4`, `ds_a4`, `a5`, `ds_a5`, `a6`, `ds_a6`," & _
										" `uar`, `ds_uar`, `sc`, `ds_sc`, `dt_imobilizacao`, `dt_desativacao`) VALUES ("
									' Every meter gets the same fixed asset codes, with only the
									' id changing and both dates set to 1900-01-01; the 26 values
									' match the 26 listed columns in order.
									Str_Sql = Str_Sql & CStr(id_medidor_del) & ",'7001','00',NULL,'999',NULL,'000',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'00',NULL,'',NULL,'',NULL,'1900-01-01','1900-01-01');"


									'>>>> Executa
									Adodb_Connection.Execute(Str_Sql)

									' Without this step the loop would never reach EOF and would
									' keep inserting the same row.
									.MoveNext()

									'>>>> Alimenta Progress Bar
									Progress_Bars(Barra_Progresso, _
																Percentural, _
																Informativo, _
																1, _
																0)
								Loop
								'>>>> Commit
								Adodb_Connection.Execute("COMMIT")

								'>>>> Inicializa Avisos
								Seta_Avisos(txt_avisos, "Importação equipamento do medidor finaliza.")

								' Reached only after COMMIT, and because all rows share one
								' transaction, a failure on any row leaves none of them stored.
								bl_return = True

							End If
							' Close runs only for an open recordset, and Rst itself is released in
							' Finally.
							.Close()
						End If
					End With
				Else
					' Query and connect failures report through the text box and return False
					' without starting the MySQL transaction.
					Seta_Avisos(txt_avisos, "Não foi possível consultar.")
					bl_return = False
				End If
			Else
				Seta_Avisos(txt_avisos, "Não foi possível conectar.")
				bl_return = False
			End If

			Return bl_return

		Catch ex As Exception

			'>>>> Verifica se foi erro Oracle
			If (Adodb_Connection_Oracle.Errors.Count > 0) Then
				' Oracle errors are checked before MySQL ones. Errors.Count - 1 picks the last
				' entry, and Str_Sql holds the statement built last, so the message shows the SQL
				' in progress when the error happened.
				Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection_Oracle.Errors.Item(Adodb_Connection_Oracle.Errors.Count() - 1).Description().ToString() & vbNewLine & "SQL: " & Str_Sql)
				'>>>> Verifica se foi erro MySQL
			ElseIf (Adodb_Connection.Errors.Count > 0) Then
				Seta_Avisos(txt_avisos, "Erro: " & Adodb_Connection.Errors.Item(Adodb_Connection.Errors.Count() - 1).Description().ToString() & vbNewLine & "SQL: " & Str_Sql)
			Else
				Seta_Avisos(txt_avisos, "Erro: " & ex.Message & vbNewLine & "SQL: " & Str_Sql)
			End If
			'>>>> ROLLBACK
			Adodb_Connection.Execute("ROLLBACK")

			' The ROLLBACK above is sent on every exception, including ones raised before START
			' TRANSACTION was issued.
			Return False
		Finally

			'>>>> Clear Objects
			Rst = Nothing

			'>>>> Disconnect Oracle
			Call Disconnect_Oracle()
		End Try
	End Function

End Module
