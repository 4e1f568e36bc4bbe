' Opens the registration form that matches a control's name. ChamaForm lowercases the normalized
' Name of the sender and compares it against table-name constants with their backticks stripped.
' On the first equal one, it builds that form around a Call_Forms object that carries the id, the
' criterion and the method name. Btn_Cadastro_Sub_Tabelas_Click wraps this for buttons and shows
' the result owned by the calling form. Call_Form_Sub_Tabelas_DataGridVIew_DoubleClick reads the
' id of a grid's first selected row, builds an id criterion when none is given, and passes the
' grid itself as sender, so the grid's Name picks the form.
Imports Falcon_Dic
Imports Falcon_Sup

Public Module ModChamaForm
	''' <summary>
	''' Builds the form that matches sender and shows it without blocking, owned by pForm. pId and
	''' pstr_Criterio go straight into ChamaForm, and from here the method-name argument is always
	''' an empty string.
	''' </summary>
	Public Sub Btn_Cadastro_Sub_Tabelas_Click(ByRef pForm As Form, ByRef sender As Object, Optional pId As Double = 0, Optional pstr_Criterio As String = "")
		' This is a bare placeholder, not a form meant to be shown. It is replaced only when
		' ChamaForm matches sender's name. Otherwise it keeps the empty Name a new Form starts
		' with, which the test below uses to show nothing.
		Dim objForm As New Form
		' objForm goes in ByRef, so a match swaps this local reference for the newly built form.
		' The placeholder itself is not touched.
		ChamaForm(sender, objForm, "", pId, pstr_Criterio)
		If objForm IsNot Nothing Then
			' Show with an owner returns at once and keeps the new window above pForm, minimizing
			' and closing with it. For example, an unmatched name, or either early-exit name,
			' leaves the placeholder with its empty Name, so nothing is shown. A built form whose
			' Name was empty would be skipped the same way.
			If objForm.Name <> "" Then objForm.Show(pForm)
		End If
	End Sub

	''' <summary>
	''' pNew_Form is an output. On a match it is overwritten with a newly built
	''' form. On no match, or on the two early-exit names, it is left exactly as the caller passed
	''' it. Callers must test it themselves before showing it. sender is late-bound, so any object
	''' with a Name member is accepted. One without Name fails at run time.
	''' </summary>
	Public Sub ChamaForm(ByRef sender As Object, ByRef pNew_Form As Form, pMetodo_Elimina_Form_Lista As String, Optional pId As Double = 0, Optional pCriterio As String = "", Optional ByRef pFormPri As Form = Nothing)
		'****************************************************************************
		'Módulo que carrega os formulários de cadastro.
		'****************************************************************************
		Dim objClas_Form As New Clas_Forms.Call_Forms
		' All three properties are set before any branch runs, so whichever form constructor
		' receives objClas_Form gets them already filled in. That one instance is handed to the
		' chosen form, and this method keeps no other reference to it.
		With objClas_Form
			' Passed through unchanged. The button path always supplies an empty string here.
			.Method_Exclude_Form_List = pMetodo_Elimina_Form_Lista
			' pId arrives as a Double. On the grid path it is the row's id, or 0 when the id cell
			' is not numeric, so a form can receive 0 for a row with no usable id.
			.Id = pId
			' Stored as given. On the grid path it is either the caller's non-blank criterion or a
			' generated one such as `id` = 42.
			.Criterion_Owner = pCriterio
			' str_Nome is lowercased, while each constant only has its backticks stripped. Under
			' the default binary string comparison, a constant with any uppercase letter can never
			' match. The branches are tested top to bottom and the first equal name wins. If two
			' constants held the same name, every later branch for it would be unreachable. A name
			' matching nothing leaves pNew_Form untouched.
			Dim str_Nome As String = Normalize_Table_Name(sender.Name.ToString()).ToLower

			'SubEstação
			If str_Nome = Clas_Pad_Pesq.istrTabela_Conjunto_Eletrico.Replace("`", "") Then
				' Each branch builds its form by passing the same objClas_Form to the constructor.
				' Every form therefore sees the Id, Criterion_Owner and Method_Exclude_Form_List
				' set above, and no branch changes them.
				pNew_Form = New Frm_Cadastro_Conjunto_Eletrico(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Area_Atuacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Area_Atuacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Subestacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Subestacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Barramento.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Barramento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Alimentador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Alimentador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Pn_Grupo_Estruturas.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Pn_Grupo_Estruturas(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Pn_Subgrupo_Estruturas.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Pn_Subgrupo_Estruturas(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Pn_Estruturas.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Pn_Estruturas(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Empresa_Usuo_Mutuo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Empresa_Usuo_Mutuo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Pn_Estrutura_Material.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Pn_Estrutura_Material(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Pn_Unidade_Material.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Pn_Unidade_Material(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Regiao.Replace("`", "") Then
				' Worked example: suppose this constant held regiao wrapped in backticks and
				' Normalize_Table_Name returned Regiao for the sender. After Replace and ToLower
				' the test is regiao = regiao, so this branch builds the form and no later branch
				' is tested.
				pNew_Form = New Frm_Cadastro_Regiao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Proprietario.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Proprietario(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Distribuidora.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Distribuidora(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Relacao_Corrente.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Relacao_Corrente(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Relacao_Potencia.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Relacao_Potencia(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Interrupcao_Assimetrica.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Interrupcao_Assimetrica(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Empresa_Terceirizada.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Empresa_Terceirizada(objClas_Form)

				'Cadastro de Medidor
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Fabricante.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Fabricante(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Grandeza_Medida_Eq_Medidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Grandeza_Medida_Eq_Medidor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Modulo_Corte_Eq_Medidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Modulo_Corte_Eq_Medidor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Modulo_Display_Eq_Medidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Modulo_Display_Eq_Medidor(objClas_Form)

				'cadastro de Iluminação
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Ponto_Iluminacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Ponto_Iluminacao(objClas_Form)

				'Cadastro de Estrutura
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Estrutura_Tipo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Estrutura_Tipo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Estrutura_Material.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Estrutura_Material(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Estrutura_Altura.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Estrutura_Altura(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Estrutura_Esforco.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Estrutura_Esforco(objClas_Form)

				'Cadastro de Vão e seus elementos
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Caracteristica.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Caracteristica(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Ponto_Notavel.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Ponto_Notavel(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Condutor_Geometria.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Condutor_Geometria(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Condutor_Formacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Condutor_Formacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Condutor_Material.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Condutor_Material(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Condutor_Bitola.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Condutor_Bitola(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Condutor_Isolacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Condutor_Isolacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Segmento_Condutor.Replace("`", "") Then
				' The match is whole-string equality, not a prefix test. This branch therefore
				' cannot capture the longer Segmento_Condutor_Iso name that follows, and the order
				' between related constants matters only if two of them strip to the same text.
				pNew_Form = New Frm_Cadastro_Segmento_Condutor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Segmento_Condutor_Iso.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Segmento_Condutor_Iso(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Segmento_Media_Tensao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Segmento_Media_Tensao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Segmento_Baixa_Tensao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Segmento_Baixa_Tensao(objClas_Form)

				'Cadastro de Unidades
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Un_Compensador_Reativo.Replace("`", "") Then
				' The unit forms here and the equipment forms further down are keyed by separate
				' constants. A unit-table name and its equipment-table name therefore open
				' different forms, and neither falls back to the other.
				pNew_Form = New Frm_Cadastro_Un_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Un_Consumidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Un_Consumidor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Un_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Un_Regulador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Un_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Un_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Un_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Un_Transformador(objClas_Form)

				'Cadastro de equipamentos
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Eq_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Eq_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Eq_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Eq_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Eq_Compensador_Reativo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Eq_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Eq_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Eq_Regulador(objClas_Form)

				'Cadastro de Situação
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Subestacao.Replace("`", "") Then
				' This chain is the only map from table name to form class in this module. A new
				' situation table needs both a constant in Clas_Pad_Pesq and an ElseIf here, or
				' its name falls through and nothing opens.
				pNew_Form = New Frm_Cadastro_Situacao_Subestacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Barramento.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Barramento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Alimentador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Alimentador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Ponto_Notavel.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Ponto_Notavel(objClas_Form)

				'Cad situação de unidade
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Un_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Un_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Un_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Un_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Un_Compensador_Reativo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Un_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Un_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Un_Regulador(objClas_Form)

				'Cad. situação de equipamentos
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Eq_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Eq_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Eq_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Eq_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Eq_Compensador_Reativo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Eq_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Eq_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Eq_Regulador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Eq_Medidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Eq_Medidor(objClas_Form)

				'Cad. Situação Ponto Iluminação
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Un_Consumidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Un_Consumidor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Situacao_Ponto_Iluminacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Situacao_Ponto_Iluminacao(objClas_Form)

				'Cad. Posição
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Posicao_Eq_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Posicao_Eq_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Posicao_Eq_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Posicao_Eq_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Posicao_Eq_Compensador_Reativo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Posicao_Eq_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Posicao_Eq_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Posicao_Eq_Regulador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Posicao_Un_Consumidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Posicao_Un_Consumidor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Posicao_Ponto_Iluminacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Posicao_Ponto_Iluminacao(objClas_Form)

				'Cad de Tipos
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Barramento.Replace("`", "") Then
				' The type branches run roughly in alphabetical order, but nothing depends on that
				' order beyond the first-match rule. Tipo_Condutor further down sits out of
				' sequence and still matches normally.
				pNew_Form = New Frm_Cadastro_Tipo_Barramento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Bitola_Condutor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Bitola_Condutor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Braco_Luminaria.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Braco_Luminaria(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Bypass.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Bypass(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Capacidade_Elo_Fusivel.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Capacidade_Elo_Fusivel(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Capacidade_Interrupcao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Capacidade_Interrupcao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Classe.Replace("`", "") Then
				' Tipo_Classe, Tipo_Classe_Sub and Tipo_Classe_Tensao are separate exact matches.
				' Placing the shorter name first does not hide the longer ones.
				pNew_Form = New Frm_Cadastro_Tipo_Classe(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Classe_Sub.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Classe_Sub(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Classe_Tensao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Classe_Tensao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Compensador_Reativo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Composicao_Isoladores.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Composicao_Isoladores(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Comunicacao_Eq_Medidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Configuracao_Circuito.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Configuracao_Circuito(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Conjunto_Isoladores.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Conjunto_Isoladores(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Controle.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Controle(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Controle_Iluminacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Controle_Iluminacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Corrente.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Corrente(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Disjuntor.Replace("`", "") Then
				' This name returns before pNew_Form is assigned, so the caller keeps its
				' placeholder and no window is shown. To the caller, this looks the same as an
				' unmatched name.
				Exit Sub
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Eq_Compensador_Reativo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Eq_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Eq_Partida_Iluminacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Eq_Partida_Iluminacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Eq_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Eq_Regulador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Eq_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Eq_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Fase_Conexao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Fase_Conexao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Fases_Polos.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Fases_Polos(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Funcao_Alimentador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Funcao_Alimentador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Grupo_Tarifario.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Grupo_Tarifario(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Grupo_Tensao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Grupo_Tensao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Isolacao_Barramento.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Isolacao_Barramento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Jumper_Segmento.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Jumper_Segmento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Lampada.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Lampada(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Compensador_Reativo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Interna.Replace("`", "") Then
				' Because equality is exact, this branch and the Interna_Transformador branch
				' below cannot steal each other's names in either order.
				pNew_Form = New Frm_Cadastro_Tipo_Ligacao_Interna(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Interna_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Ligacao_Interna_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Nucleo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Ligacao_Nucleo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Ligacao_Regulador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Ligacao_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Ventilacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Ligacao_Ventilacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Local_Eq_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Local_Eq_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Luminaria.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Luminaria(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Material_Barramento.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Material_Barramento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Material_Isoladores.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Material_Isoladores(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Meio_Isolante.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Meio_Isolante(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Natureza_Segmento.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Natureza_Segmento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Operacao_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Operacao_Regulador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Padrao_Medicao.Replace("`", "") Then
				' Same early return as the circuit-breaker type name above. pNew_Form stays as
				' passed, and Btn_Cadastro_Sub_Tabelas_Click shows nothing.
				Exit Sub
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Pessoa.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Pessoa(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Ponto_Notavel.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Ponto_Notavel(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Posicao_Estado_Operacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Posicao_Estado_Operacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Posicao_Normal_Operacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Posicao_Normal_Operacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Posto_Horario.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Posto_Horario(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Posto_Transformacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Posto_Transformacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Potencia_Aparente.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Potencia_Aparente(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Potencia_Iluminacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Potencia_Iluminacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Potencia_Reativa.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Potencia_Reativa(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Seccionador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Seccionador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Subestacao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Subestacao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Condutor.Replace("`", "") Then
				' Placed after Tipo_Subestacao rather than among the C names. The position changes
				' nothing, because each test compares the whole string.
				pNew_Form = New Frm_Cadastro_Tipo_Condutor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Tap.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Tap(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Temporizador_Regulador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Temporizador_Regulador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Tensao.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Tensao(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Trecho_Segmento.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Trecho_Segmento(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Unidade.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Unidade(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Unidade_Consumidor.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Unidade_Consumidor(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Unidade_Grupo.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Unidade_Grupo(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Unidade_Transformador.Replace("`", "") Then
				pNew_Form = New Frm_Cadastro_Tipo_Unidade_Transformador(objClas_Form)
			ElseIf str_Nome = Clas_Pad_Pesq.istrTabela_Tipo_Vip.Replace("`", "") Then
				' This is the last test. A name that reaches it unmatched has had every constant
				' above stripped and compared, one Replace per branch. To register another table,
				' add an ElseIf above End If that strips backticks the same way and constructs its
				' form with objClas_Form.
				pNew_Form = New Frm_Cadastro_Tipo_Vip(objClas_Form)
			End If
		End With
	End Sub

	''' <summary>
	''' Opens the form for the row a user double-clicked. sender is late-bound through With and must
	''' expose Rows, SelectedRows and a cell named id. The grid's own Name, not the owner's, decides
	''' which form ChamaForm builds. Only the first selected row is read.
	''' </summary>
	Public Sub Call_Form_Sub_Tabelas_DataGridVIew_DoubleClick(sender As Object, ByRef pForm_Owner As Form, pCriterio_Owner As String)
		' A working copy, so a blank criterion can be replaced for this call only.
		Dim strCriterio As String = pCriterio_Owner
		With sender
			' An empty grid or an empty selection does nothing: no form and no error. The
			' selection check also guards SelectedRows(0), which needs at least one selected row.
			If .Rows.Count > 0 Then
				If .SelectedRows.Count > 0 Then
					' A criterion of only spaces counts as blank and gets the generated id
					' criterion. A non-blank criterion is kept as it is, and the row id is still
					' sent separately as pId.
					If strCriterio.Trim = "" Then
						' The id cell text is converted only when IsNumeric accepts it; otherwise
						' 0 is used. For example, a value of 42 gives `id` = 42. A null cell
						' converts to an empty string, fails IsNumeric and gives `id` = 0. IIf
						' evaluates both arms, but here both only read the cell.
						strCriterio = "`id` = " & Convert.ToDouble(IIf(IsNumeric(Convert.ToString(.SelectedRows(0).Cells("id").Value)), Convert.ToString(.SelectedRows(0).Cells("id").Value), 0))
					End If
					' The grid is passed as sender, so its Name selects the form. The id is parsed
					' again by the same rule as above and yields the same number, and pForm_Owner
					' becomes the owner of the form that is shown.
					Btn_Cadastro_Sub_Tabelas_Click(pForm_Owner, sender, Convert.ToDouble(IIf(IsNumeric(Convert.ToString(.SelectedRows(0).Cells("id").Value)), Convert.ToString(.SelectedRows(0).Cells("id").Value), 0)), strCriterio)
				End If
			End If
		End With
	End Sub


End Module
