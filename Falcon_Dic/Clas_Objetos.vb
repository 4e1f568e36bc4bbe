'//Clas_Objetos: constantes do dicionário (nomes de tabelas, vistas, colunas, legendas da barra de
'//ferramentas, tipos de navegação, marcadores de botões, nomes de métodos chamados por nome e critérios).
'//As rotinas do módulo ficam em Clas_Objetos.Engine.vb.
Partial Public Module Clas_Objetos

#Region "Barra de Ferramentas e Navegação"

    '//Legenda (minúscula, sem "&") do botão Novo; os forms comparam sender.Text.ToLower.Replace("&","") com ela
    Public Const CO_Rule_New As String = "novo"

    '//Fragmentos do nome (minúsculo) dos botões da barra Tsp_Barra_Opcoes
    Public Const CO_Btn_Manager_Search As String = "tsb_localizar"
    ''' <summary>
    ''' These four fragments match, in name and in order, the four relative navigation types First,
    ''' Previous, Next and Last declared below. Broad has no button fragment of its own.
    ''' </summary>
    Public Const CO_Btn_Manager_First As String = "tsb_primeiro"
    Public Const CO_Btn_Manager_Previous As String = "tsb_anterior"
    Public Const CO_Btn_Manager_Next As String = "tsb_proximo"
    Public Const CO_Btn_Manager_Last As String = "tsb_ultimo"

    '//Tipos de navegação de Mod_Query.Search (Broad = exatamente o Id informado)
    Public Const CO_Navigate_Broad As String = "broad"
    ''' <summary>
    ''' First, Previous, Next and Last are relative moves, while Broad targets the given Id. All
    ''' five values are lowercase words, so any string compared with them must use the same case.
    ''' </summary>
    Public Const CO_Navigate_First As String = "first"
    Public Const CO_Navigate_Previous As String = "previous"
    Public Const CO_Navigate_Next As String = "next"
    Public Const CO_Navigate_Last As String = "last"

    '//Prefixos dos nomes dos controles dos blocos de sub-tabelas (Txt_Id_X, Btn_Localiza_X, Btn_Cadastro_X)
    Public Const CO_TextBox_Id As String = "Txt_Id"
    ''' <summary>
    ''' CO_Button_Search is also the first part of the text in CO_Method_Button_Search_Sub_Tables.
    ''' CO_Button_Registration is also the first part of CO_Method_Button_Registration_Sub_Tables.
    ''' Renaming one of these prefixes without renaming its matching method constant makes the two
    ''' disagree.
    ''' </summary>
    Public Const CO_Button_Search As String = "Btn_Localiza"
    Public Const CO_Button_Registration As String = "Btn_Cadastro"

    '//Prefixo do nome dos forms de lista e nome do form gerenciador (janela principal que plota)
    Public Const CO_Form_List_Prefix As String = "Frm_Lista_"
    ''' <summary>
    ''' This is a complete form name, not a prefix. A list form's name is CO_Form_List_Prefix
    ''' followed by a suffix, so "Frm_Lista_" plus "alimentador" gives "Frm_Lista_alimentador".
    ''' </summary>
    Public Const CO_Form_Manager As String = "Frm_Gerenciador"

#End Region

#Region "Métodos Chamados Por Nome (CallByName)"

    ''' <summary>
    ''' These strings are looked up as method names at run time. If the target method is renamed and
    ''' its constant here is not, the compiler reports nothing and the call fails only when it runs.
    ''' </summary>
    Public Const CO_Method_Search_Default As String = "Localizar"
    ''' <summary>
    ''' The sub-table names group the search, the search-button click, the registration-button click
    ''' and the grid totalizer. Each string must match its method's name exactly as it is declared.
    ''' </summary>
    Public Const CO_Method_Search_Default_Sub_Tables As String = "Localizar_Sub_Tabelas"
    Public Const CO_Method_Button_Search_Sub_Tables As String = "Btn_Localiza_Sub_Tabelas_Click"
    Public Const CO_Method_Button_Registration_Sub_Tables As String = "Btn_Cadastro_Sub_Tabelas_Click"
    Public Const CO_Method_DataGriwView_Sub_Tables_Totalize As String = "Dwg_Sub_Tabelas_Totaliza"
    ''' <summary>
    ''' Each of the three Load_Prj_ names ends with the same words as one Prj table name below:
    ''' ponto_notavel, segmento_baixa_tensao and segmento_media_tensao.
    ''' </summary>
    Public Const CO_Method_Call_Load_Prj_Ponto_Notavel As String = "Load_Prj_Ponto_Notavel"
    Public Const CO_Method_Call_Load_Prj_Segmento_Baixa_Tensao As String = "Load_Prj_Segmento_Baixa_Tensao"
    Public Const CO_Method_Call_Load_Prj_Segmento_Media_Tensao As String = "Load_Prj_Segmento_Media_Tensao"
    ''' <summary>
    ''' These two Set_ names are called by name like the others. A typo in either one shows up only
    ''' when the call runs, not at compile time.
    ''' </summary>
    Public Const CO_Method_Un_Consumer_Clients_Meterage_Pending As String = "Set_Clients_Meterage_Pending"
    Public Const CO_Method_Un_Consumer_Update_Call_Extension As String = "Set_Update_Call_Extension"
    '//Métodos do form gerenciador (captura de coordenadas): plotar e tipo de pesquisa no plano
    Public Const CO_Method_Call_Plotting As String = "Plotting"
    ''' <summary>
    ''' Plotting and the two search names are method names on the manager form named by
    ''' CO_Form_Manager. They are called by name, so the same rule applies: the text must match the
    ''' method declaration.
    ''' </summary>
    Public Const CO_Method_Call_Search_Ponto_Cartesiano As String = "Search_Ponto_Cartesiano"
    Public Const CO_Method_Call_Search_Notable_Point As String = "Search_Notable_Point"

#End Region

#Region "Regras de Movimentação"

    '//Ponto notável e equipamentos usam os mesmos códigos (as telas comparam Rule_Mov com ambas as famílias)
    Public Const CO_Rule_Mov_Eq_Install As String = "instalar"
    ''' <summary>
    ''' The Pnt_ constants refer to these Eq_ constants instead of repeating the text. Editing an
    ''' Eq_ value therefore also changes the matching Pnt_ value.
    ''' </summary>
    Public Const CO_Rule_Mov_Eq_Remove As String = "retirar"
    Public Const CO_Rule_Mov_Eq_Replace As String = "substituir"
    ''' <summary>
    ''' Because these are declared as references and not as literals, the notable-point family can
    ''' never drift away from the equipment family. A comparison against either family accepts the
    ''' same string, for example "instalar".
    ''' </summary>
    Public Const CO_Rule_Mov_Pnt_Install As String = CO_Rule_Mov_Eq_Install
    Public Const CO_Rule_Mov_Pnt_Remove As String = CO_Rule_Mov_Eq_Remove
    Public Const CO_Rule_Mov_Pnt_Replace As String = CO_Rule_Mov_Eq_Replace
    ''' <summary>
    ''' These two codes belong only to consumer units and have no alias in the Eq_ and Pnt_
    ''' families. "ligar" is contained inside "desligar", so only an exact comparison tells them
    ''' apart. A substring test for turn on would also match turn off.
    ''' </summary>
    Public Const CO_Rule_Mov_Un_Consumer_Turn_On As String = "ligar"
    Public Const CO_Rule_Mov_Un_Consumer_Turn_Off As String = "desligar"

#End Region

#Region "Diversos"

    '//Id de chave sem ligação (equipamento sem unidade, subestação, alimentador ...)
    Public Const CO_Id_Without_Connector As String = "0"
    '//Esquema do banco legado Oracle
    Public Const CO_ESQUEMA_BD As String = "E2"
    '//Colunas das imagens gravadas por Save (ImageList/PictureBox) e prefixo dos recursos de bandeiras
    Public Const CO_ImageList_Image_Situation As String = "imagem"
    ''' <summary>
    ''' All three ImageList constants hold the same column text, "imagem". Only the picture-box
    ''' schema column, "imagem_esquema", is different. Changing one of these three values separates
    ''' it from the other two.
    ''' </summary>
    Public Const CO_ImageList_Image_Position As String = "imagem"
    Public Const CO_ImageList_Image_Vip As String = "imagem"
    ''' <summary>
    ''' The flag prefix ends with an underscore. A resource name built from it is "bandeira_"
    ''' followed by a suffix.
    ''' </summary>
    Public Const CO_ImageList_Prefix_Flag As String = "bandeira_"
    Public Const CO_PictureBox_Image_Schema As String = "imagem_esquema"

    '//Camadas do desenho usadas na captura de coordenadas
    Public Enum Layer_Index
        ''' <summary>
        ''' The enum members have no explicit values, so they count up from zero in declaration
        ''' order: Layer_Ponto_Notavel is 0, Layer_Segmento_Media_Tensao is 1, and so on up to
        ''' Layer_Un_Consumidor at 7. Inserting or reordering a member shifts the number of every
        ''' member after it. This matters anywhere the integer value is stored or used as an index.
        ''' </summary>
        Layer_Ponto_Notavel
        Layer_Segmento_Media_Tensao
        Layer_Segmento_Baixa_Tensao
        Layer_Un_Transformador
        Layer_Un_Seccionador
        Layer_Un_Regulador
        Layer_Un_Compensador
        Layer_Un_Consumidor
    End Enum

    '//Tabelas de outros bancos integrados (BD_Almox, BD_Vida)
    Public Class Integration_Config_Other_Database
        ''' <summary>
        ''' Constants inside a class are shared. Code reaches them as
        ''' Integration_Config_Other_Database.DB_Almox_Table_Material without creating an instance.
        ''' These are bare table names with no database qualifier.
        ''' </summary>
        Public Const DB_Almox_Table_Material As String = "material"
        Public Const DB_Vida_Table_Ordem As String = "ordem"
    End Class

#End Region

#Region "Critérios"

    '//Clientes pendentes: só os ainda não verificados (verifica marcado = movimento já feito)
    Public Const CO_Criterion_Clients_Pending_Verify As String = "IFNULL(`verifica`, 0) = 0"
    ''' <summary>
    ''' Unlike the Verify criterion, this one does not wrap the column in IFNULL. A NULL
    ''' os_concluida_aprovada makes "= 1" unknown rather than true, so such rows are excluded.
    ''' </summary>
    Public Const CO_Criterion_Clients_Pending_Approved As String = "`os_concluida_aprovada` = 1"
    '//Novos clientes ainda sem unidade consumidora no Falcon / clientes já existentes
    Public Const CO_Criterion_Clients_Pending_News As String = "IFNULL(`id_falcon`, 0) = 0"
    ''' <summary>
    ''' News and Exists split the rows by id_falcon. IFNULL turns NULL into 0, so NULL and 0 both
    ''' count as new, and 5 counts as existing. A negative value matches neither criterion.
    ''' </summary>
    Public Const CO_Criterion_Clients_Pending_Exists As String = "IFNULL(`id_falcon`, 0) > 0"
    '//Só o que aconteceu depois da implantação do sistema
    Public Const CO_Criterion_Clients_Pending_Filter_Date_Implemented_System As String = "`dt_conexao` >= '2015-01-01'"
    ''' <summary>
    ''' This applies the same cutoff to dt_ligacao instead of dt_conexao. A NULL date makes the
    ''' comparison unknown, so that row is excluded by either cutoff.
    ''' </summary>
    Public Const CO_Criterion_Clients_Pending_Filter_Date_New_Connection_Implemented_System As String = "`dt_ligacao` >= '2015-01-01'"
    '//Tipos de unidade do grupo dos transformadores
    Public ReadOnly Property CO_Criterion_Tipo_Unidade_Grupo_Transformador As String
        Get
            ' This is a property rather than a Const because it includes the run-time value of
            ' Falcon_Sup.Clas_Main.Integracao.BD_Falcon, which a constant cannot read. It is
            ' rebuilt on every access, so it always uses the current value. The subquery keeps any
            ' group whose description contains "transformador" anywhere in it.
            Return "`id_tipo_unidade_grupo` IN (SELECT `id` FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & ".`tipo_unidade_grupo` WHERE `descricao` LIKE '%transformador%')"
        End Get
    End Property

    ''' <summary>
    ''' The result is the String built by Criterion_Period, returned as Object. For this column it
    ''' has the form "`dt_movimento` BETWEEN 'yyyy-MM-dd 00:00:00' AND 'yyyy-MM-dd 23:59:59'",
    ''' filled from the two pickers.
    ''' </summary>
    Public Function CO_Criterion_Clients_Dt_Moviment(ByVal Start As DateTimePicker, ByVal Finish As DateTimePicker) As Object
        Return Criterion_Period("dt_movimento", Start, Finish)
    End Function

    ''' <summary>
    ''' This is the same period filter applied to dt_conexao. It is the picker-driven version of the
    ''' fixed cutoff criterion for the same column.
    ''' </summary>
    Public Function CO_Criterion_Clients_Pending_Date_Connection(ByVal Start As DateTimePicker, ByVal Finish As DateTimePicker) As Object
        Return Criterion_Period("dt_conexao", Start, Finish)
    End Function

    ''' <summary>
    ''' This is the same period filter applied to dt_ligacao, the column used by the new-connection
    ''' cutoff.
    ''' </summary>
    Public Function CO_Criterion_Clients_Pending_Date_New_Connection(ByVal Start As DateTimePicker, ByVal Finish As DateTimePicker) As Object
        Return Criterion_Period("dt_ligacao", Start, Finish)
    End Function

    '//Ordens do banco Vida emitidas no período do patrimônio
    Public Function get_CO_Criterion_Acoc_Order_Life(ByVal Start As DateTimePicker, ByVal Finish As DateTimePicker) As Object
        ' The column name is passed through unchanged. Callers must therefore query a source that
        ' exposes acoc_dt_emissao_bd_vida.
        Return Criterion_Period("acoc_dt_emissao_bd_vida", Start, Finish)
    End Function

    '//Número (sigla) do medidor: a grade de trocas de medidores traz o novo e o antigo, as demais o medidor do cliente
    Public Function CO_Criterion_Clients_Eq_Meterage_Filter_Number(ByVal Number As String) As Object
        ' The meter subquery is built once and used on both columns. For Number "12", a row passes
        ' if either its new meter or its old meter has a sigla containing "12".
        Dim lstr As String = Criterion_Eq_Meterage_Number(Number)
        Return "(`id_eq_medidor_new` IN " & lstr & " OR `id_eq_medidor_old` IN " & lstr & ")"
    End Function

    ''' <summary>
    ''' This is the single-column form of the meter filter, for grids that have only id_eq_medidor.
    ''' The column name is written literally here and does not come from CO_Column_Id_Eq_Medidor.
    ''' </summary>
    Public Function CO_Criterion_Clients_Filter_Number_Eq_Meterage(ByVal Number As String) As Object
        Return "`id_eq_medidor` IN " & Criterion_Eq_Meterage_Number(Number)
    End Function

    ''' <summary>
    ''' The name is wrapped in % on both sides, so it matches anywhere inside descricao.
    ''' Criterion_Text doubles quotes, so a'b is searched as a''b. A % or _ typed in Name is left as
    ''' is and acts as a LIKE wildcard.
    ''' </summary>
    Public Function CO_Criterion_Clients_Pending_Description(ByVal Name As String) As Object
        Return "`descricao` LIKE '%" & Criterion_Text(Name) & "%'"
    End Function

    ''' <summary>
    ''' The Long is concatenated as plain digits with no quotes. For example, 3 gives
    ''' "`id_situacao_un_consumidor` = 3".
    ''' </summary>
    Public Function CO_Criterion_Clients_Pending_Situation_Un_Consumidor(ByVal Id_Situation As Long) As Object
        Return "`id_situacao_un_consumidor` = " & Id_Situation
    End Function

    '//Zona, livro e conta informados (partes em branco não filtram)
    Public Function CO_Criterion_Clients_Pending_ZLC(ByVal Zone As String, ByVal Book As String, ByVal Account As String) As Object
        ' Each argument must not be Nothing, because Trim is called on it directly. Each part that
        ' is not blank after trimming becomes one quoted equality.
        Dim lstr As New List(Of String)
        If Zone.Trim.Length > 0 Then lstr.Add("`zona` = '" & Criterion_Text(Zone.Trim) & "'")
        If Book.Trim.Length > 0 Then lstr.Add("`livro` = '" & Criterion_Text(Book.Trim) & "'")
        If Account.Trim.Length > 0 Then lstr.Add("`conta` = '" & Criterion_Text(Account.Trim) & "'")
        ' When every part is blank, the result is "1 = 1", which is true for every row, so the
        ' filter has no effect. For example, Zone "01", Book "" and Account "77" give "(`zona` =
        ' '01' AND `conta` = '77')".
        Return IIf(lstr.Count = 0, "1 = 1", "(" & String.Join(" AND ", lstr) & ")")
    End Function

    '//Lista de ZLCs, uma por linha, com zona, livro e conta separados por ponto, traço, barra ou espaço
    Public Function CO_Criterion_Clients_Pending_Zlcs(ByVal Zlcs As String) As Object
        Dim lstr As New List(Of String)
        ' Splitting on both CR and LF and removing empty entries handles CRLF, LF or CR line
        ' endings the same way, and it skips blank lines.
        For Each lstr_Line As String In Zlcs.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' Besides the separators named above, semicolon and comma also split a line. Runs of
            ' separators produce no empty parts, so "01 - 002" gives two parts.
            Dim lstr_Parts() As String = lstr_Line.Split({"."c, "-"c, "/"c, " "c, ";"c, ","c}, StringSplitOptions.RemoveEmptyEntries)
            If lstr_Parts.Length = 3 Then lstr.Add("'" & Criterion_Text(String.Join(".", lstr_Parts)) & "'")
        Next
        ' When no line is valid, the list becomes IN (''), which keeps the SQL valid where an
        ' empty IN () would not be. It then matches only rows whose joined zone, book and account
        ' form empty text.
        Return "CONCAT_WS('.', `zona`, `livro`, `conta`) IN (" & IIf(lstr.Count = 0, "''", String.Join(", ", lstr)) & ")"
    End Function

    '//Pontos notáveis com uso mútuo da empresa informada
    Public Function CO_Criterion_Notable_Point_Mutual_Use(ByVal Id_Company As Double) As String
        ' Only links marked ativo = 1 count. The Double is appended as text, so a whole id such as
        ' 5 gives "= 5". The table comes from CO_Table_Ponto_Notavel_Usuo_Mutuo, qualified with
        ' the BD_Falcon database.
        Return "`id` IN (SELECT `id_ponto_notavel` FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & ".`" & CO_Table_Ponto_Notavel_Usuo_Mutuo &
               "` WHERE `id_empresa_usuo_mutuo` = " & Id_Company & " AND `ativo` = 1)"
    End Function

    '//Materiais da característica para as estruturas instaladas no ponto notável
    Public Function CO_Criterion_Notable_Point_Structure_Material_Character(ByVal Id_Character As Long, ByVal Id_Notable_Point As Long) As Object
        ' The two conditions are joined by AND with no outer parentheses. A caller that combines
        ' this result with OR must wrap it in parentheses to keep the intended grouping.
        Return "`id_caracteristica` = " & Id_Character & " AND `id_pn_estruturas` IN (SELECT `id_pn_estruturas` FROM " &
               Falcon_Sup.Clas_Main.Integracao.BD_Falcon & ".`" & CO_Table_Ponto_Notavel_Estruturas & "` WHERE `id_ponto_notavel` = " & Id_Notable_Point & ")"
    End Function

    Private Function Criterion_Eq_Meterage_Number(ByVal Number As String) As String
        ' Both meter-number criteria share this helper. It returns a parenthesized subquery of
        ' eq_medidor ids that is ready to follow IN, with the number escaped and matched anywhere
        ' in sigla.
        Return "(SELECT `id` FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Falcon & ".`" & CO_Table_Eq_Medidor & "` WHERE `sigla` LIKE '%" & Criterion_Text(Number) & "%')"
    End Function

    Private Function Criterion_Period(ByVal Column As String, ByVal Start As DateTimePicker, ByVal Finish As DateTimePicker) As String
        ' Only the date part of each picker's Value is used. Setting the start to 00:00:00 and the
        ' finish to 23:59:59 makes the range cover both whole days. If Start is later than Finish,
        ' BETWEEN matches no rows.
        Return "`" & Column & "` BETWEEN '" & Start.Value.ToString("yyyy-MM-dd") & " 00:00:00' AND '" & Finish.Value.ToString("yyyy-MM-dd") & " 23:59:59'"
    End Function

    Private Function Criterion_Text(ByVal Value As String) As String
        ' IIf returns Object, and CStr turns it back into a String, so a Nothing Value becomes
        ' empty text. Backslashes are doubled and single quotes are doubled. For example, a\b'c
        ' becomes a\\b''c, so the text stays inside its quoted SQL literal.
        Return CStr(IIf(IsNothing(Value), "", Value)).Replace("\", "\\").Replace("'", "''")
    End Function

#End Region

#Region "Tabelas"

    ''' <summary>
    ''' Table names are bare and unqualified. The criteria above add the BD_Falcon database and
    ''' backticks when they use them. Constants are listed in alphabetical order of the constant
    ''' name.
    ''' </summary>
    Public Const CO_Table_Alimentador As String = "alimentador"
    Public Const CO_Table_Barramento As String = "barramento"
    Public Const CO_Table_Caracteristica As String = "caracteristica"
    ''' <summary>
    ''' The Cep_ part appears only in the constant names. The table names themselves (bairro,
    ''' cidade, distrito, logradouro, tplogra, uf) have no such prefix.
    ''' </summary>
    Public Const CO_Table_Cep_Bairro As String = "bairro"
    Public Const CO_Table_Cep_Cidade As String = "cidade"
    Public Const CO_Table_Cep_Distrito As String = "distrito"
    Public Const CO_Table_Cep_Logradouro As String = "logradouro"
    Public Const CO_Table_Cep_TpLogra As String = "tplogra"
    Public Const CO_Table_Cep_Uf As String = "uf"
    Public Const CO_Table_Clientes_Pendentes As String = "clientes_pendentes"
    Public Const CO_Table_Clientes_Pendentes_Ligacao As String = "clientes_pendentes_ligacao"
    Public Const CO_Table_Colaborador As String = "colaborador"
    Public Const CO_Table_Condutor_Bitola As String = "condutor_bitola"
    Public Const CO_Table_Condutor_Formacao As String = "condutor_formacao"
    Public Const CO_Table_Condutor_Geometria As String = "condutor_geometria"
    Public Const CO_Table_Condutor_Isolacao As String = "condutor_isolacao"
    Public Const CO_Table_Condutor_Material As String = "condutor_material"
    Public Const CO_Table_Conjunto_Eletrico As String = "conjunto_eletrico"
    Public Const CO_Table_Conjunto_Medicao As String = "conjunto_medicao"
    Public Const CO_Table_Distribuidora As String = "distribuidora"
    ''' <summary>
    ''' The spelling "usuo" is part of the table name and must be kept exactly as written.
    ''' CO_Table_Ponto_Notavel_Usuo_Mutuo uses the same spelling.
    ''' </summary>
    Public Const CO_Table_Empresa_Usuo_Mutuo As String = "empresa_usuo_mutuo"
    Public Const CO_Table_Eq_Compensador_Reativo As String = "eq_compensador_reativo"
    ''' <summary>
    ''' CO_Table_Eq_Medidor is the table that the meter-number subquery reads when it matches sigla.
    ''' </summary>
    Public Const CO_Table_Eq_Medidor As String = "eq_medidor"
    Public Const CO_Table_Eq_Medidor_Dmv As String = "eq_medidor_dmv"
    Public Const CO_Table_Eq_Medidor_Pat As String = "eq_medidor_pat"
    Public Const CO_Table_Eq_Regulador As String = "eq_regulador"
    Public Const CO_Table_Eq_Seccionador As String = "eq_seccionador"
    Public Const CO_Table_Eq_Transformador As String = "eq_transformador"
    Public Const CO_Table_Estrutura_Altura As String = "estrutura_altura"
    Public Const CO_Table_Estrutura_Esforco As String = "estrutura_esforco"
    Public Const CO_Table_Estrutura_Material As String = "estrutura_material"
    Public Const CO_Table_Estrutura_Tipo As String = "estrutura_tipo"
    Public Const CO_Table_Fabricante As String = "fabricante"
    Public Const CO_Table_Faixa_Tensao As String = "faixa_tensao"
    Public Const CO_Table_Grandeza_medida_Eq_Medidor As String = "grandeza_medida_eq_medidor"
    Public Const CO_Table_Interrupcao_Assimetrica As String = "interrupcao_assimetrica"
    Public Const CO_Table_Modulo_Corte_Eq_Medidor As String = "modulo_corte_eq_medidor"
    Public Const CO_Table_Modulo_Display_Eq_Medidor As String = "modulo_display_eq_medidor"
    Public Const CO_Table_Os_Ponto_Referencia As String = "os_ponto_referencia"
    Public Const CO_Table_Out_Details_Warehouse As String = "out_details_warehouse"
    Public Const CO_Table_Pat As String = "pat"
    Public Const CO_Table_Perdas_Trafo As String = "perdas_trafo"
    Public Const CO_Table_Pn_Estrutura_Estais As String = "pn_estrutura_estais"
    Public Const CO_Table_Pn_Estrutura_Material As String = "pn_estrutura_material"
    Public Const CO_Table_Pn_Estrutura_Protecao As String = "pn_estrutura_protecao"
    Public Const CO_Table_Pn_Estruturas As String = "pn_estruturas"
    Public Const CO_Table_Pn_Estruturas_Mat As String = "pn_estruturas_mat"
    Public Const CO_Table_Pn_Estruturas_Mat_Car As String = "pn_estruturas_mat_car"
    Public Const CO_Table_Pn_Grupo_Material As String = "pn_grupo_material"
    Public Const CO_Table_Pn_Subgrupo_Estruturas As String = "pn_subgrupo_estruturas"
    Public Const CO_Table_Pn_Unidade_Material As String = "pn_unidade_material"
    Public Const CO_Table_Poligonal As String = "poligonal"
    Public Const CO_Table_Poligonal_Coo As String = "poligonal_coo"
    Public Const CO_Table_Ponto_Iluminacao As String = "ponto_iluminacao"
    Public Const CO_Table_Ponto_Notavel As String = "ponto_notavel"
    Public Const CO_Table_Ponto_Notavel_Dmv As String = "ponto_notavel_dmv"
    Public Const CO_Table_Ponto_Notavel_Estais As String = "ponto_notavel_estais"
    ''' <summary>
    ''' This table links structures to notable points. The structure-material criterion reads
    ''' id_pn_estruturas from it, filtered by id_ponto_notavel.
    ''' </summary>
    Public Const CO_Table_Ponto_Notavel_Estruturas As String = "ponto_notavel_estruturas"
    Public Const CO_Table_Ponto_Notavel_Laudo_Dmv As String = "ponto_notavel_laudo_dmv"
    Public Const CO_Table_Ponto_Notavel_Protecoes As String = "ponto_notavel_protecoes"
    Public Const CO_Table_Ponto_Notavel_Saida_Dmv As String = "ponto_notavel_saida_dmv"
    ''' <summary>
    ''' The mutual-use criterion reads this table to select notable points for a company.
    ''' </summary>
    Public Const CO_Table_Ponto_Notavel_Usuo_Mutuo As String = "ponto_notavel_usuo_mutuo"
    Public Const CO_Table_Posicao_Eq_Compensador_Reativo As String = "posicao_eq_compensador_reativo"
    Public Const CO_Table_Posicao_Eq_Regulador As String = "posicao_eq_regulador"
    Public Const CO_Table_Posicao_Eq_Seccionador As String = "posicao_eq_seccionador"
    Public Const CO_Table_Posicao_Eq_Transformador As String = "posicao_eq_transformador"
    Public Const CO_Table_Posicao_Ponto_Iluminacao As String = "posicao_ponto_iluminacao"
    Public Const CO_Table_Posicao_Un_Consumidor As String = "posicao_un_consumidor"
    ''' <summary>
    ''' These three project tables share their trailing words with the three Load_Prj_ method names.
    ''' </summary>
    Public Const CO_Table_Prj_Ponto_Notavel As String = "prj_ponto_notavel"
    Public Const CO_Table_Prj_Segmento_Baixa_Tensao As String = "prj_segmento_baixa_tensao"
    Public Const CO_Table_Prj_Segmento_Media_Tensao As String = "prj_segmento_media_tensao"
    Public Const CO_Table_Proprietario As String = "proprietario"
    Public Const CO_Table_Ramal_Ligacao As String = "ramal_ligacao"
    Public Const CO_Table_Ramal_Ligacao_Laudo_Dmv As String = "ramal_ligacao_laudo_dmv"
    Public Const CO_Table_Ramal_Ligacao_Saida_Dmv As String = "ramal_ligacao_saida_dmv"
    Public Const CO_Table_Regiao As String = "regiao"
    Public Const CO_Table_Relacao_Corrente As String = "relacao_corrente"
    Public Const CO_Table_Relacao_Potencia As String = "relacao_potencia"
    Public Const CO_Table_Reles As String = "reles"
    Public Const CO_Table_Report_Details_Warehouse As String = "report_details_warehouse"
    Public Const CO_Table_Segmento_Baixa_Tensao As String = "segmento_baixa_tensao"
    Public Const CO_Table_Segmento_Baixa_Tensao_Dmv As String = "segmento_baixa_tensao_dmv"
    Public Const CO_Table_Segmento_Baixa_Tensao_Laudo_Dmv As String = "segmento_baixa_tensao_laudo_dmv"
    Public Const CO_Table_Segmento_Baixa_Tensao_Saida_Dmv As String = "segmento_baixa_tensao_saida_dmv"
    Public Const CO_Table_Segmento_Condutor As String = "segmento_condutor"
    Public Const CO_Table_Segmento_Condutor_Iso As String = "segmento_condutor_iso"
    Public Const CO_Table_Segmento_Media_Tensao As String = "segmento_media_tensao"
    Public Const CO_Table_Segmento_Media_Tensao_Dmv As String = "segmento_media_tensao_dmv"
    Public Const CO_Table_Segmento_Media_Tensao_Laudo_Dmv As String = "segmento_media_tensao_laudo_dmv"
    Public Const CO_Table_Segmento_Media_Tensao_Saida_Dmv As String = "segmento_media_tensao_saida_dmv"
    Public Const CO_Table_Sistema_Medicao As String = "sistema_medicao"
    Public Const CO_Table_Situacao_Alimentador As String = "situacao_alimentador"
    Public Const CO_Table_Situacao_Barramento As String = "situacao_barramento"
    Public Const CO_Table_Situacao_Eq_Compensador_Reativo As String = "situacao_eq_compensador_reativo"
    Public Const CO_Table_Situacao_Eq_Medidor As String = "situacao_eq_medidor"
    Public Const CO_Table_Situacao_Eq_Regulador As String = "situacao_eq_regulador"
    Public Const CO_Table_Situacao_Eq_Seccionador As String = "situacao_eq_seccionador"
    Public Const CO_Table_Situacao_Eq_Transformador As String = "situacao_eq_transformador"
    Public Const CO_Table_Situacao_Ponto_Iluminacao As String = "situacao_ponto_iluminacao"
    Public Const CO_Table_Situacao_Ponto_Notavel As String = "situacao_ponto_notavel"
    Public Const CO_Table_Situacao_Ramal_Ligacao As String = "situacao_ramal_ligacao"
    Public Const CO_Table_Situacao_Subestacao As String = "situacao_subestacao"
    Public Const CO_Table_Situacao_Un_Compensador_Reativo As String = "situacao_un_compensador_reativo"
    Public Const CO_Table_Situacao_Un_Consumidor As String = "situacao_un_consumidor"
    Public Const CO_Table_Situacao_Un_Regulador As String = "situacao_un_regulador"
    Public Const CO_Table_Situacao_Un_Seccionador As String = "situacao_un_seccionador"
    Public Const CO_Table_Situacao_Un_Transformador As String = "situacao_un_transformador"
    Public Const CO_Table_Subestacao As String = "subestacao"
    Public Const CO_Table_Tipo_Barramento As String = "tipo_barramento"
    Public Const CO_Table_Tipo_Braco_Luminaria As String = "tipo_braco_luminaria"
    Public Const CO_Table_Tipo_ByPass As String = "tipo_bypass"
    Public Const CO_Table_Tipo_Capacidade_Elo_Fusivel As String = "tipo_capacidade_elo_fusivel"
    Public Const CO_Table_Tipo_Capacidade_Interrupcao As String = "tipo_capacidade_interrupcao"
    Public Const CO_Table_Tipo_Classe As String = "tipo_classe"
    Public Const CO_Table_Tipo_Classe_Sub As String = "tipo_classe_sub"
    Public Const CO_Table_Tipo_Classe_Tensao As String = "tipo_classe_tensao"
    Public Const CO_Table_Tipo_Compensador_Reativo As String = "tipo_compensador_reativo"
    Public Const CO_Table_Tipo_Comunicacao_Eq_Medidor As String = "tipo_comunicacao_eq_medidor"
    Public Const CO_Table_Tipo_Condutor As String = "tipo_condutor"
    Public Const CO_Table_Tipo_Configuracao_Circuito As String = "tipo_configuracao_circuito"
    Public Const CO_Table_Tipo_Controle As String = "tipo_controle"
    Public Const CO_Table_Tipo_Controle_Iluminacao As String = "tipo_controle_iluminacao"
    Public Const CO_Table_Tipo_Controle_Rele As String = "tipo_controle_rele"
    Public Const CO_Table_Tipo_Corrente As String = "tipo_corrente"
    Public Const CO_Table_Tipo_Eq_Compensador_Reativo As String = "tipo_eq_compensador_reativo"
    Public Const CO_Table_Tipo_Eq_Medidor As String = "tipo_eq_medidor"
    Public Const CO_Table_Tipo_Eq_Movimento As String = "tipo_eq_movimento"
    Public Const CO_Table_Tipo_Eq_Partida_Iluminacao As String = "tipo_eq_partida_iluminacao"
    Public Const CO_Table_Tipo_Eq_Regulador As String = "tipo_eq_regulador"
    Public Const CO_Table_Tipo_Eq_Seccionador As String = "tipo_eq_seccionador"
    Public Const CO_Table_Tipo_Fase_Conexao As String = "tipo_fase_conexao"
    Public Const CO_Table_Tipo_Fases_Polos As String = "tipo_fases_polos"
    Public Const CO_Table_Tipo_Funcao_Alimentador As String = "tipo_funcao_alimentador"
    Public Const CO_Table_Tipo_Grupo_Pol As String = "tipo_grupo_pol"
    Public Const CO_Table_Tipo_Grupo_Tarifario As String = "tipo_grupo_tarifario"
    Public Const CO_Table_Tipo_Grupo_Tensao As String = "tipo_grupo_tensao"
    Public Const CO_Table_Tipo_Instalacao As String = "tipo_instalacao"
    Public Const CO_Table_Tipo_Instalacao_Eq_Transformador As String = "tipo_instalacao_eq_transformador"
    Public Const CO_Table_Tipo_Isolacao_Barramento As String = "tipo_isolacao_barramento"
    Public Const CO_Table_Tipo_Jumper_Segmento As String = "tipo_jumper_segmento"
    Public Const CO_Table_Tipo_Lampada As String = "tipo_lampada"
    Public Const CO_Table_Tipo_Ligacao_Compensador_Reativo As String = "tipo_ligacao_compensador_reativo"
    Public Const CO_Table_Tipo_Ligacao_Interna_Transformador As String = "tipo_ligacao_interna_transformador"
    Public Const CO_Table_Tipo_Ligacao_Nucleo As String = "tipo_ligacao_nucleo"
    Public Const CO_Table_Tipo_Ligacao_Regulador As String = "tipo_ligacao_regulador"
    Public Const CO_Table_Tipo_Ligacao_Transformador As String = "tipo_ligacao_transformador"
    Public Const CO_Table_Tipo_Ligacao_Ventilacao As String = "tipo_ligacao_ventilacao"
    Public Const CO_Table_Tipo_Local_Eq_Seccionador As String = "tipo_local_eq_seccionador"
    Public Const CO_Table_Tipo_Luminaria As String = "tipo_luminaria"
    Public Const CO_Table_Tipo_Material_Barramento As String = "tipo_material_barramento"
    Public Const CO_Table_Tipo_Meio_Isolante As String = "tipo_meio_isolante"
    Public Const CO_Table_Tipo_Motivo_Movimento As String = "tipo_motivo_movimento"
    Public Const CO_Table_Tipo_Natureza_Segmento As String = "tipo_natureza_segmento"
    Public Const CO_Table_Tipo_Operacao_Regulador As String = "tipo_operacao_regulador"
    Public Const CO_Table_Tipo_Padrao_Medicao As String = "tipo_padrao_medicao"
    Public Const CO_Table_Tipo_Pnt_Causas As String = "tipo_pnt_causas"
    Public Const CO_Table_Tipo_Ponto_Notavel As String = "tipo_ponto_notavel"
    Public Const CO_Table_Tipo_Posicao_Estado_Operacao As String = "tipo_posicao_estado_operacao"
    Public Const CO_Table_Tipo_Posicao_Normal_Operacao As String = "tipo_posicao_normal_operacao"
    Public Const CO_Table_Tipo_Posto_Horario As String = "tipo_posto_horario"
    Public Const CO_Table_Tipo_Posto_Transformacao As String = "tipo_posto_transformacao"
    Public Const CO_Table_Tipo_Potencia_Aparente As String = "tipo_potencia_aparente"
    Public Const CO_Table_Tipo_Potencia_Iluminacao As String = "tipo_potencia_iluminacao"
    Public Const CO_Table_Tipo_Potencia_Reativa As String = "tipo_potencia_reativa"
    Public Const CO_Table_Tipo_Potencia_Rele As String = "tipo_potencia_rele"
    Public Const CO_Table_Tipo_Prj_Movto_Item As String = "tipo_prj_movto_item"
    Public Const CO_Table_Tipo_Protecao As String = "tipo_protecao"
    Public Const CO_Table_Tipo_Rele As String = "tipo_rele"
    Public Const CO_Table_Tipo_Seccionador As String = "tipo_seccionador"
    Public Const CO_Table_Tipo_Sistema_Atendimento As String = "tipo_sistema_atendimento"
    Public Const CO_Table_Tipo_Situacao_Dmv As String = "tipo_situacao_dmv"
    Public Const CO_Table_Tipo_Subestacao As String = "tipo_subestacao"
    Public Const CO_Table_Tipo_Tap As String = "tipo_tap"
    Public Const CO_Table_Tipo_Tap_Nivel As String = "tipo_tap_nivel"
    Public Const CO_Table_Tipo_Temporizador_Regulador As String = "tipo_temporizador_regulador"
    Public Const CO_Table_Tipo_Tensao As String = "tipo_tensao"
    Public Const CO_Table_Tipo_Transformador As String = "tipo_transformador"
    Public Const CO_Table_Tipo_Trecho_Segmento As String = "tipo_trecho_segmento"
    Public Const CO_Table_Tipo_Unc_Movimento As String = "tipo_unc_movimento"
    Public Const CO_Table_Tipo_Unidade As String = "tipo_unidade"
    Public Const CO_Table_Tipo_Unidade_Consumidor As String = "tipo_unidade_consumidor"
    Public Const CO_Table_Tipo_Unidade_Transformador As String = "tipo_unidade_transformador"
    Public Const CO_Table_Tipo_Vip As String = "tipo_vip"
    Public Const CO_Table_Un_Compensador_Reativo As String = "un_compensador_reativo"
    Public Const CO_Table_Un_Consumidor As String = "un_consumidor"
    Public Const CO_Table_Un_Regulador As String = "un_regulador"
    Public Const CO_Table_Un_Seccionador As String = "un_seccionador"
    Public Const CO_Table_Un_Transformador As String = "un_transformador"

#End Region

#Region "Vistas"

    ''' <summary>
    ''' Each view name is "vw_" followed by the name of a table constant above. For example,
    ''' vw_eq_medidor pairs with eq_medidor.
    ''' </summary>
    Public Const CO_View_Eq_Compensador_Reativo As String = "vw_eq_compensador_reativo"
    Public Const CO_View_Eq_Medidor As String = "vw_eq_medidor"
    Public Const CO_View_Eq_Regulador As String = "vw_eq_regulador"
    Public Const CO_View_Eq_Seccionador As String = "vw_eq_seccionador"
    Public Const CO_View_Eq_Transformador As String = "vw_eq_transformador"
    Public Const CO_View_Ponto_Notavel As String = "vw_ponto_notavel"
    Public Const CO_View_Ramal_Ligacao As String = "vw_ramal_ligacao"
    Public Const CO_View_Segmento_Baixa_Tensao As String = "vw_segmento_baixa_tensao"
    Public Const CO_View_Segmento_Media_Tensao As String = "vw_segmento_media_tensao"
    Public Const CO_View_Un_Compensador_Reativo As String = "vw_un_compensador_reativo"
    Public Const CO_View_Un_Consumidor As String = "vw_un_consumidor"
    Public Const CO_View_Un_Regulador As String = "vw_un_regulador"
    Public Const CO_View_Un_Transformador As String = "vw_un_transformador"

#End Region

#Region "Colunas"

    ''' <summary>
    ''' Each column name here is "id_" followed by a table name, for example id_eq_medidor for
    ''' eq_medidor.
    ''' </summary>
    Public Const CO_Column_Id_Eq_Medidor As String = "id_eq_medidor"
    ''' <summary>
    ''' The two Almox material columns differ only in the _fase suffix. Both keep the id_ prefix
    ''' that the other columns here also use.
    ''' </summary>
    Public Const CO_Column_Id_Material_Almox As String = "id_material_almox"
    Public Const CO_Column_Id_Material_Almox_Fase As String = "id_material_almox_fase"
    Public Const CO_Column_Id_Ponto_Notavel As String = "id_ponto_notavel"
    Public Const CO_Column_Id_Ramal_Ligacao As String = "id_ramal_ligacao"
    Public Const CO_Column_Id_Segmento_Baixa_Tensao As String = "id_segmento_baixa_tensao"
    Public Const CO_Column_Id_Segmento_Media_Tensao As String = "id_segmento_media_tensao"
    ''' <summary>
    ''' The situation columns follow the pattern id_situacao_ plus a table suffix. This matches how
    ''' CO_Criterion_Clients_Pending_Situation_Un_Consumidor writes id_situacao_un_consumidor
    ''' literally.
    ''' </summary>
    Public Const CO_Column_Id_Situacao_Eq_Medidor As String = "id_situacao_eq_medidor"
    Public Const CO_Column_Id_Situacao_Ramal_Ligacao As String = "id_situacao_ramal_ligacao"
    Public Const CO_Column_Id_Situacao_Segmento_Baixa_Tensao As String = "id_situacao_segmento_baixa_tensao"
    Public Const CO_Column_Id_Tipo_Eq_Medidor As String = "id_tipo_eq_medidor"
    Public Const CO_Column_Id_Tipo_Grupo_Tensao As String = "id_tipo_grupo_tensao"
    Public Const CO_Column_Id_Un_Compensador_Reativo As String = "id_un_compensador_reativo"
    ''' <summary>
    ''' The consumer-unit column, like the other id_un_ columns, repeats the name of its
    ''' CO_Table_Un_ table with the id_ prefix.
    ''' </summary>
    Public Const CO_Column_Id_Un_Consumidor As String = "id_un_consumidor"
    Public Const CO_Column_Id_Un_Regulador As String = "id_un_regulador"
    Public Const CO_Column_Id_Un_Seccionador As String = "id_un_seccionador"
    Public Const CO_Column_Id_Un_Transformador As String = "id_un_transformador"

#End Region

End Module
