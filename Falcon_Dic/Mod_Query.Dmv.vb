Imports Falcon_Sup
Imports Falcon_Dic.Clas_Dmv

'// Regras de movimentação (DMV): gravação das movimentações de equipamentos, itens de rede e unidades consumidoras,
'// preenchimento das janelas de movimento, patrimônio (PAT), projetos e clientes pendentes.
'// Modelo de gravação: uma linha em <entidade>_dmv por item movimentado (a instalação é a linha pai; a retirada da
'// mesma troca aponta para ela em `id_parent`), detalhes de laudo/saída em <entidade>_laudo_dmv / _saida_dmv.
Partial Public Module Mod_Query

#Region "Apoio (SQL parametrizado)"

    ''' <summary>
    ''' Cache of column-name sets, keyed by "database.table" and matched without regard to case,
    ''' shared by every Mv_* call for the life of the module. Mv_Columns fills it only for tables
    ''' that report at least one column. Nothing here removes entries, so columns added to a table
    ''' that is already cached stay invisible to Mv_Filter and Mv_Update.
    ''' </summary>
    Private ReadOnly Mv_Cache_Columns As New Dictionary(Of String, HashSet(Of String))(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Nesting depth shared by Mv_Begin and Mv_End. Only the step from 0 to 1 issues START
    ''' TRANSACTION, and only the return to 0 issues COMMIT or ROLLBACK. Movements started inside
    ''' another open movement therefore join the outer transaction.
    ''' </summary>
    Private Mv_Transaction_Level As Integer = 0

    ''' <summary>
    ''' An empty or Nothing name falls back to Integracao.BD_Falcon. The result is used as the
    ''' cache-key prefix, as the schema argument of the information_schema lookup, and as the schema
    ''' qualifier of the INSERT and UPDATE statements.
    ''' </summary>
    Friend Function Mv_Db(ByVal pDataBase As String) As String
        Return If(String.IsNullOrEmpty(pDataBase), Clas_Main.Integracao.BD_Falcon, pDataBase)
    End Function

    '// Tabela de resultado de uma consulta parametrizada (nunca Nothing).
    Friend Function Mv_Table(ByVal pSql As String, ParamArray pValues() As Object) As DataTable
        Dim lRs As New ADODB.Recordset
        ' A DataTable comes back only when the parameterised query reports success and a recordset
        ' exists; any other outcome gives a new empty table. Callers can therefore test Rows.Count
        ' directly without a Nothing check.
        If Clas_MySQL.Query_Consult_Parameters(pSql, lRs, pValues) AndAlso lRs IsNot Nothing Then Return lRs.ToDataTable()
        Return New DataTable
    End Function

    '// Primeiro valor da primeira linha (Nothing quando vazio ou nulo).
    Friend Function Mv_Value(ByVal pSql As String, ParamArray pValues() As Object) As Object
        ' Goes through Mv_Table, so a failed query and an empty result both end as Nothing.
        ' Callers usually append & "" and pass the result through Val or Mv_Num, which turns that
        ' Nothing into 0.
        Dim lTb As DataTable = Mv_Table(pSql, pValues)
        ' A SQL NULL in the first cell is also mapped to Nothing. For example, a NULL `zlc` read
        ' for un_consumidor_dmv reaches Mv_Filter as Nothing and is written back as NULL.
        If lTb.Rows.Count = 0 OrElse IsDBNull(lTb.Rows(0)(0)) Then Return Nothing
        Return lTb.Rows(0)(0)
    End Function

    '// Colunas existentes de uma tabela (vazio quando a tabela não existe).
    Friend Function Mv_Columns(ByVal pTable As String, Optional ByVal pDataBase As String = "") As HashSet(Of String)
        ' Example key: with pDataBase "", the key is BD_Falcon's value & ".eq_medidor". Because
        ' the dictionary ignores case, "EQ_MEDIDOR" hits the same entry.
        Dim lKey As String = Mv_Db(pDataBase) & "." & pTable
        If Not Mv_Cache_Columns.ContainsKey(lKey) Then
            Dim lSet As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            ' Schema and table are passed as ? parameters. The aliased column is read by position,
            ' so the alias name does not matter.
            For Each lRow As DataRow In Mv_Table("SELECT `column_name` AS `c` FROM `information_schema`.`columns` WHERE `table_schema` = ? AND `table_name` = ?", Mv_Db(pDataBase), pTable).Rows
                lSet.Add(CStr(lRow(0)))
            Next
            ' An empty set is returned without being cached, so a table that does not exist is
            ' looked up again on each call and is found once it is created. Callers read Count = 0
            ' as "table does not exist": Mv_Update uses it when there is nothing to write, and
            ' Mv_Fill_Item uses it to skip absent _dlo/_del/_pat tables.
            If lSet.Count = 0 Then Return lSet '// tabela ainda inexistente: não guarda
            Mv_Cache_Columns(lKey) = lSet
        End If
        Return Mv_Cache_Columns(lKey)
    End Function

    '// Mantém só as colunas que a tabela possui e acrescenta as colunas de usuário.
    Private Function Mv_Filter(ByVal pTable As String, ByVal pValues As Dictionary(Of String, Object), ByVal pDataBase As String, ByVal pInsert As Boolean) As Dictionary(Of String, Object)
        ' The table's real columns decide which keys survive. For an unknown table the set is
        ' empty, so the result holds no caller values and no audit columns either.
        Dim lCols As HashSet(Of String) = Mv_Columns(pTable, pDataBase)
        Dim lOut As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each lKv In pValues
            ' Keys that are not columns are dropped silently. This lets Mv_Common put window-style
            ' names (sequencia_os, pat_det_*) and table-style names (id_seq_fatd, modelo) in the
            ' same dictionary, with each table keeping only its own. A Nothing value becomes
            ' DBNull, so it is sent as SQL NULL.
            If lCols.Contains(lKv.Key) Then lOut(lKv.Key) = If(lKv.Value Is Nothing, DBNull.Value, lKv.Value)
        Next
        ' Audit columns are written on every insert and update and override anything in pValues.
        ' id_usuario comes from the logged user: Val of an empty id gives 0. data_hora_usuario
        ' gets the current date and time.
        If lCols.Contains("id_usuario") Then lOut("id_usuario") = Val(Clas_Main.Usuario.Id & "")
        If lCols.Contains("data_hora_usuario") Then lOut("data_hora_usuario") = Now
        ' dt_cadastro and ativo act as defaults only on insert, and only when the caller gave no
        ' value or gave Nothing (already DBNull after the loop above). An explicit ativo = 0, as
        ' Insert_Prj_Tables_Dwg passes for removed items, is kept.
        If pInsert AndAlso lCols.Contains("dt_cadastro") AndAlso IsDBNull(If(Mv_Get(lOut, "dt_cadastro"), DBNull.Value)) Then lOut("dt_cadastro") = Now
        If pInsert AndAlso lCols.Contains("ativo") AndAlso IsDBNull(If(Mv_Get(lOut, "ativo"), DBNull.Value)) Then lOut("ativo") = 1
        Return lOut
    End Function

    '// INSERT parametrizado; devolve o id gerado.
    Friend Function Mv_Insert(ByVal pTable As String, ByVal pValues As Dictionary(Of String, Object), Optional ByVal pDataBase As String = "") As Double
        ' Column names in the SQL come only from the filtered dictionary. The values go as
        ' positional ? parameters in the same order, because Keys and Values of one Dictionary
        ' enumerate in matching order.
        Dim lVals As Dictionary(Of String, Object) = Mv_Filter(pTable, pValues, pDataBase, True)
        Dim lSql As String = "INSERT INTO `" & Mv_Db(pDataBase) & "`.`" & pTable & "` (`" & String.Join("`, `", lVals.Keys) & "`) VALUES (" &
                             String.Join(", ", lVals.Keys.Select(Function(k) "?")) & ")"
        Clas_MySQL.Execute_Parameters(lSql, lVals.Values.ToArray())
        ' The new id is read back with LAST_INSERT_ID. When nothing comes back, Mv_Value gives
        ' Nothing, & "" gives "", and Val gives 0; callers test that 0 as "no row".
        Return Val(Mv_Value("SELECT LAST_INSERT_ID() AS `v`") & "")
    End Function

    '// UPDATE parametrizado pelo id; nas tabelas de extensão (_dlo, _del, _pat) cria a linha quando falta.
    Friend Function Mv_Update(ByVal pTable As String, ByVal pId As Double, ByVal pValues As Dictionary(Of String, Object), Optional ByVal pDataBase As String = "") As Boolean
        ' A zero or negative id means there is no row to address, so the result is False and
        ' nothing is written.
        If pId <= 0 Then Return False
        Dim lVals As Dictionary(Of String, Object) = Mv_Filter(pTable, pValues, pDataBase, False)
        ' This is reached only when none of the given keys and none of the audit columns exist in
        ' the table. The result is then True if the table exists and False if it does not.
        If lVals.Count = 0 Then Return Mv_Columns(pTable, pDataBase).Count > 0
        ' Example: pValues {id_situacao_eq_medidor, dt_movimentacao} on a table with the audit
        ' columns builds "UPDATE `db`.`eq_medidor` SET `id_situacao_eq_medidor` = ?,
        ' `dt_movimentacao` = ?, `id_usuario` = ?, `data_hora_usuario` = ? WHERE `id` = ?".
        Dim lSql As String = "UPDATE `" & Mv_Db(pDataBase) & "`.`" & pTable & "` SET " & String.Join(", ", lVals.Keys.Select(Function(k) "`" & k & "` = ?")) & " WHERE `id` = ?"
        ' The id is appended last so that it fills the trailing WHERE placeholder.
        Dim lArgs As List(Of Object) = lVals.Values.ToList() : lArgs.Add(pId)
        ' A positive count from Execute_Parameters is taken as "row written".
        If Clas_MySQL.Execute_Parameters(lSql, lArgs.ToArray()) > 0 Then Return True
        ' A zero count is ambiguous: MySQL reports 0 affected rows when the row exists but every
        ' value was already equal. Existence is therefore checked before the row is treated as
        ' missing.
        If Val(Mv_Value("SELECT COUNT(*) AS `v` FROM `" & Mv_Db(pDataBase) & "`.`" & pTable & "` WHERE `id` = ?", pId) & "") > 0 Then Return True
        ' Only extension tables ending in _dlo, _del or _pat get the missing row inserted, and it
        ' takes the base item's id so the one-to-one link holds. The caller's own dictionary gains
        ' an "id" key here.
        If pTable Like "*_dlo" OrElse pTable Like "*_del" OrElse pTable Like "*_pat" Then
            pValues("id") = pId : Mv_Insert(pTable, pValues, pDataBase) : Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Builds a case-insensitive dictionary from alternating key and value arguments. Example:
    ''' Mv_Dic("a", 1, "b", 2) gives {a: 1, b: 2}. A repeated key keeps the later value, and with an
    ''' odd argument count the last unpaired key is ignored.
    ''' </summary>
    Friend Function Mv_Dic(ParamArray pPairs() As Object) As Dictionary(Of String, Object)
        Dim lDic As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For lI As Integer = 0 To pPairs.Length - 2 Step 2
            lDic(CStr(pPairs(lI))) = pPairs(lI + 1)
        Next
        Return lDic
    End Function

    ''' <summary>
    ''' An absent key and a key stored with Nothing both give Nothing. Mv_Filter and Mv_Item_Dmv
    ''' rely on this to treat both cases as "not given".
    ''' </summary>
    Private Function Mv_Get(ByVal pValues As Dictionary(Of String, Object), ByVal pKey As String) As Object
        Return If(pValues.ContainsKey(pKey), pValues(pKey), Nothing)
    End Function

    ''' <summary>
    ''' Nothing, DBNull and non-numeric values all become 0. Callers then use "&lt;= 0" to mean "not
    ''' informed". Numeric strings are parsed with the current culture.
    ''' </summary>
    Friend Function Mv_Num(ByVal pValue As Object) As Double
        If pValue Is Nothing OrElse IsDBNull(pValue) OrElse Not IsNumeric(pValue) Then Return 0
        Return CDbl(pValue)
    End Function

    '// Data válida ou Nothing (datas até 1900 contam como não informadas).
    Private Function Mv_Date(ByVal pValue As Object) As Object
        ' Anything that is not a date, and any date in year 1900 or earlier, counts as absent.
        ' This matches the #1/1/1900# placeholder that Mv_Item_Dmv stores for "no previous date".
        ' Example: "01/01/1900" gives Nothing, while "15/03/2020" gives that date.
        If pValue Is Nothing OrElse IsDBNull(pValue) OrElse Not IsDate(pValue) Then Return Nothing
        If Year(CDate(pValue)) <= 1900 Then Return Nothing
        Return CDate(pValue)
    End Function

    '// Valor de célula das grades, que vem do texto da janela: vazio = não informado; data dd/MM/yyyy (01/01/1900 = não informada).
    Private Function Mv_Cell(ByVal pCell As DataGridViewCell) As Object
        ' Columns whose names start with dt_ go through Mv_Date, so an empty or 01/01/1900 cell
        ' becomes Nothing and Mv_Filter sends NULL.
        If pCell.OwningColumn.Name.StartsWith("dt_") Then Return Mv_Date(pCell.Value)
        '// Valores (vl_/qt_) vêm das caixas de texto já formatados na cultura do usuário (ex.: "10,00").
        If (pCell.OwningColumn.Name.StartsWith("vl_") OrElse pCell.OwningColumn.Name.StartsWith("qt_")) AndAlso TypeOf pCell.Value Is String AndAlso IsNumeric(pCell.Value) Then Return CDbl(pCell.Value)
        ' Blank or whitespace strings become Nothing and are stored as NULL. Every other value
        ' passes through unchanged.
        Return If(TypeOf pCell.Value Is String AndAlso CStr(pCell.Value).Trim = "", Nothing, pCell.Value)
    End Function

    '// Transação que pode envolver outras: só a mais externa abre e termina (COMMIT ou ROLLBACK).
    Public Sub Mv_Begin()
        ' Only the outermost call starts a transaction. A nested Mv_Begin, for example a grid
        ' movement run inside a caller's own Mv_Begin, only raises the counter.
        If Mv_Transaction_Level = 0 Then Clas_MySQL.Adodb_Connection.Execute("START TRANSACTION")
        Mv_Transaction_Level += 1
    End Sub

    ''' <summary>
    ''' The pOk of an inner call is not remembered. Only the pOk of the call that brings the level
    ''' back to 0 chooses COMMIT or ROLLBACK, so an inner failure reaches the outer decision only if
    ''' it is rethrown, as the Catch blocks here do. Returning pOk lets callers write Return
    ''' Mv_End(...).
    ''' </summary>
    Public Function Mv_End(ByVal pOk As Boolean) As Boolean
        Mv_Transaction_Level -= 1
        If Mv_Transaction_Level = 0 Then Clas_MySQL.Adodb_Connection.Execute(If(pOk, "COMMIT", "ROLLBACK"))
        Return pOk
    End Function

    '// Controle da janela pelo nome (Txt_/Dtp_/Chk_), procurando em todos os níveis.
    Private Function Mv_Control(ByVal pOwner As Control, ByVal pName As String) As Control
        ' Searches every nested container. When several controls share the name, the first one
        ' found is used.
        Dim lFound() As Control = pOwner.Controls.Find(pName, True)
        Return If(lFound.Length > 0, lFound(0), Nothing)
    End Function

    Private Function Mv_Text(ByVal pOwner As Control, ByVal pName As String) As String
        Dim lCtl As Control = Mv_Control(pOwner, pName)
        Return If(lCtl Is Nothing, "", lCtl.Text)
    End Function

    '// Escreve o valor no controle; devolve False quando não há controle com esse nome.
    Private Function Mv_Set(ByVal pOwner As Control, ByVal pName As String, ByVal pValue As Object) As Boolean
        ' Returns False only when no control has this name. Mv_Fill and Mv_Warehouse use that
        ' result to move on to the next candidate name.
        Dim lCtl As Control = Mv_Control(pOwner, pName)
        If lCtl Is Nothing Then Return False
        If TypeOf lCtl Is DateTimePicker Then
            ' A DateTimePicker is changed only for a date after 1900; otherwise it keeps its
            ' current value, and the method still reports True.
            If Mv_Date(pValue) IsNot Nothing Then CType(lCtl, DateTimePicker).Value = CDate(pValue)
        ElseIf TypeOf lCtl Is CheckBox Then
            ' Any non-zero number checks the box. For example, "1" checks it, while "abc", NULL
            ' and 0 all uncheck it.
            CType(lCtl, CheckBox).Checked = Mv_Num(pValue) <> 0
        Else
            ' Other controls receive the value as text, with NULL and Nothing shown as an empty
            ' box.
            lCtl.Text = If(pValue Is Nothing OrElse IsDBNull(pValue), "", CStr(pValue))
        End If
        Return True
    End Function

    '// Preenche a janela com as colunas da linha: coluna "x" vai para Txt_X_<sufixo> (ou Txt_X para o novo);
    '// id/sigla/descricao do próprio item vão para Txt_Id_/Txt_Sg_/Txt_Ds_<Item>.
    Private Sub Mv_Fill(ByVal pOwner As Control, ByVal pRow As DataRow, ByVal pItem As String, ByVal pSuffix As String, Optional ByVal pPrefix As String = "")
        ' Each column of the row is offered to the window in turn, so a later column or a later
        ' call can overwrite a control filled earlier. Mv_Fill_Item depends on this order.
        For Each lCol As DataColumn In pRow.Table.Columns
            Dim lName As String = lCol.ColumnName.ToLower
            Select Case lName
                ' The row's own id, sigla and descricao are renamed with the item name. Example:
                ' item eq_medidor with suffix "Old" turns column id into id_eq_medidor, and Txt_ +
                ' that proper-cased name + _Old is tried first.
                Case "id" : lName = "id_" & pItem
                Case "sigla" : lName = "sg_" & pItem
                Case "descricao" : lName = "ds_" & pItem
            End Select
            Dim lBase As String = pPrefix & StrConv(lName, VbStrConv.ProperCase)
            For Each lKind As String In {"Txt_", "Dtp_", "Chk_"}
                ' With a suffix, the suffixed name is tried first for each kind, in the order
                ' Txt_, Dtp_, Chk_. The first control that exists receives the value and ends the
                ' search for that column.
                If pSuffix.Length > 0 AndAlso Mv_Set(pOwner, lKind & lBase & "_" & pSuffix, pRow(lCol)) Then Exit For
                '//O item novo não apaga com vazio o que a janela já tem (unidade e local vindos do item antigo)
                If pSuffix.Length > 0 AndAlso (IsDBNull(pRow(lCol)) OrElse pRow(lCol).ToString = "" OrElse pRow(lCol).ToString = "0") Then Continue For
                ' The unsuffixed name is never used for "Old". Example with suffix "New" and a
                ' non-blank dt_instalacao: the order tried is Txt_…_New, Txt_…, Dtp_…_New, Dtp_…,
                ' Chk_…_New, Chk_…. With an empty suffix, only the unsuffixed names are tried.
                If Not pSuffix.Equals("Old", StringComparison.OrdinalIgnoreCase) AndAlso Mv_Set(pOwner, lKind & lBase, pRow(lCol)) Then Exit For
            Next
        Next
    End Sub

    '// Lê o item (tabela base e extensões _dlo/_del/_pat) e preenche a janela; com critério, o item precisa atendê-lo.
    Friend Function Mv_Fill_Item(ByVal pOwner As Form, ByVal pTable As String, ByVal pId As Double, ByVal pSuffix As String, Optional ByVal pCriterion As String = "") As Boolean
        ' A zero or negative id fills nothing and returns False.
        If pId <= 0 Then Return False
        ' The criterion, taken from Mv_Criterion or from the caller's raw text, must also hold for
        ' the row. If it filters the row out, nothing is filled and the result is False.
        Dim lTb As DataTable = Mv_Table("SELECT * FROM `" & pTable & "` WHERE `id` = ?" & If(pCriterion.Trim.Length > 0, " AND (" & pCriterion & ")", ""), pId)
        If lTb.Rows.Count = 0 Then Return False
        ' Extension rows are applied before the base row. Because Mv_Fill overwrites, a column
        ' present in both tables ends with the base table's value. Extension tables with no
        ' columns are skipped without being queried.
        For Each lExt As String In {"_dlo", "_del", "_pat"}
            If Mv_Columns(pTable & lExt).Count > 0 Then
                Dim lTbExt As DataTable = Mv_Table("SELECT * FROM `" & pTable & lExt & "` WHERE `id` = ?", pId)
                If lTbExt.Rows.Count > 0 Then Mv_Fill(pOwner, lTbExt.Rows(0), pTable, pSuffix)
            End If
        Next
        Mv_Fill(pOwner, lTb.Rows(0), pTable, pSuffix)
        ' True only says the base row exists, not that any control received a value.
        Return True
    End Function

#End Region

#Region "Gravação genérica de movimentos"

    '// Situação do item conforme a movimentação: instalado, ou (retirado) em almoxarifado / desativado; o ramal retirado fica retirado.
    Private Function Mv_Situation(ByVal pItem As String, ByVal pInstall As Boolean, ByVal pDeactivates As Boolean) As Double
        ' ramal_ligacao has its own pair of situations and no deactivated state. Every other item
        ' uses the meter constants: installed on install, deactivated on a removal with
        ' pDeactivates, and in warehouse on any other removal.
        If pItem = "ramal_ligacao" Then Return If(pInstall, Id_Call_Extension_Situation_Installed, Id_Call_Extension_Situation_Retired)
        If pInstall Then Return Id_Eq_Meterage_Situation_Installed
        Return If(pDeactivates, Id_Eq_Meterage_Situation_Deactive, Id_Eq_Meterage_Situation_In_Warehouse)
    End Function

    '// Instala ou retira um item: grava a linha <item>_dmv, atualiza o item, o vínculo com a unidade e o patrimônio (_pat).
    Private Function Mv_Item_Dmv(ByVal pItem As String, ByVal pUnit As String, ByVal pIdItem As Double, ByVal pIdUnit As Double, ByVal pInstall As Boolean,
                                 ByVal pDate As Object, ByVal pDeactivates As Boolean, ByVal pIdParent As Double, ByVal pValues As Dictionary(Of String, Object)) As Double
        ' A zero or negative item id writes nothing and returns 0. Callers read that 0 as "no
        ' parent yet".
        If pIdItem <= 0 Then Return 0
        ' A missing date, or one in year 1900 or earlier, falls back to today with no time part.
        Dim lDate As Date = If(Mv_Date(pDate), Now.Date)
        Dim lSituation As Double = Mv_Num(Mv_Get(pValues, "id_situacao_" & pItem))
        ' A positive id_situacao_<item> supplied by the caller wins; Mv_Grid_Dmv always supplies
        ' one. Mv_Parameters_Dmv puts 0 for non-ramal items, so those fall back to Mv_Situation.
        If lSituation <= 0 Then lSituation = Mv_Situation(pItem, pInstall, pDeactivates)
        ' The caller's values are copied, so pValues stays untouched while the dmv row gets the
        ' movement-specific keys added below.
        Dim lRow As New Dictionary(Of String, Object)(pValues, StringComparer.OrdinalIgnoreCase)
        ' 0 marks a top-level movement. The other rows of the same call carry the first row's dmv
        ' id.
        lRow("id_parent") = pIdParent
        lRow("id_" & pItem) = pIdItem
        ' An empty pUnit, as in the grid-based network items, adds no unit column.
        If pUnit.Length > 0 Then lRow("id_" & pUnit) = pIdUnit
        '// A linha guarda o item como estava antes (situação e datas): o estorno (Frm_Movimento_Controle_Dmv) o restaura dela.
        Dim lBefore As DataTable = Mv_Table("SELECT * FROM `" & pItem & "` WHERE `id` = ?", pIdItem)
        ' Gives DBNull when the item row is missing or does not have the column.
        Dim lOld As Func(Of String, Object) = Function(c) If(lBefore.Rows.Count > 0 AndAlso lBefore.Columns.Contains(c), lBefore.Rows(0)(c), DBNull.Value)
        ' The dmv row stores the item's previous situation when that was positive. Only an item
        ' with no situation gets the new one. Example: a meter sitting in the warehouse that is
        ' now installed keeps the warehouse situation in the dmv row, while the item itself
        ' becomes installed.
        lRow("id_situacao_" & pItem) = If(Mv_Num(lOld("id_situacao_" & pItem)) > 0, lOld("id_situacao_" & pItem), lSituation)
        ' On install this stores the previous removal date; on removal it stores the previous
        ' install date. #1/1/1900# is written when there was none, which Mv_Date later reads back
        ' as "no date". The opposite column then receives lDate a few steps below.
        lRow(If(pInstall, "dt_retirado", "dt_instalacao")) = If(Mv_Date(lOld(If(pInstall, "dt_retirado", "dt_instalacao"))), #1/1/1900#)
        ' New rows start as included. Upd_Situation_Tables_Dmv changes this value later, and the
        ' last-movement lookup in Add_Un_consumer_Dmv filters on it.
        lRow("id_tipo_situacao_dmv") = Id_Type_Movement_Situation_Include
        ' Movement type: 1 for install, 3 for a removal that deactivates, 2 for a plain removal.
        ' Mv_Grid_Dmv reads 3 back from grid rows as its deactivation flag.
        lRow("id_tipo_eq_movimento") = If(pInstall, 1, If(pDeactivates, 3, 2))
        lRow("desativa") = If(pDeactivates, 1, 0)
        lRow("dt_movimento") = lDate
        lRow(If(pInstall, "dt_instalacao", "dt_retirado")) = lDate
        ' A removal fills both dt_retirado and dt_retirada; Mv_Filter keeps whichever of them the
        ' dmv table has.
        If Not pInstall Then lRow("dt_retirada") = lDate
        ' The unit's zlc is copied as it stands at movement time. A missing row or NULL value is
        ' stored as NULL.
        If pUnit = "un_consumidor" Then lRow("zlc") = Mv_Value("SELECT `zlc` AS `v` FROM `un_consumidor` WHERE `id` = ?", pIdUnit)
        Dim lIdDmv As Double = Mv_Insert(pItem & "_dmv", lRow)

        '// O item: situação, vínculo com a unidade (nos dois lados) e datas.
        Dim lItem As Dictionary(Of String, Object) = Mv_Dic("id_situacao_" & pItem, lSituation, "dt_movimentacao", lDate)
        ' On install the item points to the unit; on removal the link is set to NULL.
        If pUnit.Length > 0 Then lItem("id_" & pUnit) = If(pInstall, CObj(pIdUnit), DBNull.Value)
        ' id_regiao is written to the item only on install, taken from the caller's values; a
        ' missing value becomes NULL.
        If pInstall Then lItem("dt_instalacao") = lDate : lItem("id_regiao") = Mv_Get(pValues, "id_regiao") Else lItem("dt_retirado") = lDate
        ' The base row is updated first, then _dlo. A missing _dlo row is created by Mv_Update
        ' with the item's id. Neither result is checked.
        Mv_Update(pItem, pIdItem, lItem)
        Mv_Update(pItem & "_dlo", pIdItem, lItem)
        ' The unit side is touched only when a unit name and a positive unit id are both given, in
        ' the unit table and in its _dlo.
        For Each lUnitTable As String In If(pUnit.Length > 0 AndAlso pIdUnit > 0, {pUnit, pUnit & "_dlo"}, {})
            If Mv_Columns(lUnitTable).Contains("id_" & pItem) Then
                ' Example, removing meter 57 from unit 12: "UPDATE `un_consumidor` SET
                ' `id_eq_medidor` = 0 WHERE `id` = 12 AND `id_eq_medidor` = 57". A unit already
                ' pointing to another meter is left unchanged. An install sets the id with no such
                ' check.
                Clas_MySQL.Execute_Parameters("UPDATE `" & lUnitTable & "` SET `id_" & pItem & "` = ? WHERE `id` = ?" & If(pInstall, "", " AND `id_" & pItem & "` = ?"),
                                              If(pInstall, pIdItem, 0), pIdUnit, pIdItem)
            End If
        Next

        '// Detalhe do patrimônio: ordem de imobilização na instalação, desativação na retirada com baixa.
        Dim lOrder As Object = Mv_Value("SELECT `cod_ordem_bd_vida` AS `v` FROM `pat_det` WHERE `id` = ?", Mv_Num(Mv_Get(pValues, "id_pat_det")))
        ' The order code comes from pat_det by the caller's id_pat_det; an id of 0 or no row gives
        ' NULL. Install writes dt_imobilizacao and odi, a removal with deactivation writes
        ' dt_desativacao, and a plain removal leaves <item>_pat untouched. A missing _pat row is
        ' created.
        If pInstall Then
            Mv_Update(pItem & "_pat", pIdItem, Mv_Dic("dt_imobilizacao", lDate, "odi", lOrder))
        ElseIf pDeactivates Then
            Mv_Update(pItem & "_pat", pIdItem, Mv_Dic("dt_desativacao", lDate))
        End If
        ' The returned dmv id becomes the parent for the other rows of the same call.
        Return lIdDmv
    End Function

    '// Colunas comuns de uma movimentação de equipamento (ordem dos parâmetros das janelas).
    Private Function Mv_Common(ByVal pMotive As Object, ByVal pRegion As Object, ByVal pObservation As String, ByVal pSequence_Os As Object, ByVal pOs As Object,
                               ByVal pSub_Os As Object, ByVal pPat As Object, ByVal pPat_Det As Object, ByVal pLaudo As Object, ByVal pDs_Laudo As String,
                               ByVal pSaida As Object, ByVal pDs_Saida As String, ByVal pAnalise As String, ByVal pParecer As String) As Dictionary(Of String, Object)
        ' Numeric inputs pass through Mv_Num, so Nothing and "" become 0. Strings get & "", so
        ' Nothing becomes "".
        Dim lPatDet As Double = Mv_Num(pPat_Det)
        Dim lDic As Dictionary(Of String, Object) = Mv_Dic("id_tipo_motivo_movimento", Mv_Num(pMotive), "id_regiao", Mv_Num(pRegion), "observacao", pObservation & "",
                                                           "id_seq_fatd", Mv_Num(pSequence_Os), "id_os_fatd", Mv_Num(pOs), "id_sub_os_fatd", Mv_Num(pSub_Os),
                                                           "id_pat", Mv_Num(pPat), "id_pat_det", lPatDet, "id_laudo_almox", Mv_Num(pLaudo), "ds_laudo_almox", pDs_Laudo & "",
                                                           "id_saida_almox", Mv_Num(pSaida), "ds_saida_almox", pDs_Saida & "", "analise_laudo", pAnalise & "", "parecer", pParecer & "")
        ' With pat_det id 0 or no row, the model and order keys are simply absent, and the dmv row
        ' keeps its column defaults for them.
        Dim lDet As DataTable = Mv_Table("SELECT `modelo_ordem_bd_vida`, `cod_ordem_bd_vida`, `sub_ordem_bd_vida` FROM `pat_det` WHERE `id` = ?", lPatDet)
        If lDet.Rows.Count > 0 Then
            ' Read by position in SELECT order: model, code, sub-order. The same three values go
            ' under both the short names and the pat_det_ names; each table keeps whichever names
            ' it has.
            lDic("modelo") = lDet.Rows(0)(0) : lDic("ordem") = lDet.Rows(0)(1) : lDic("sub_ordem") = lDet.Rows(0)(2)
            lDic("pat_det_modelo_ordem_bd_vida") = lDet.Rows(0)(0) : lDic("pat_det_cod_ordem_bd_vida") = lDet.Rows(0)(1) : lDic("pat_det_sub_ordem_bd_vida") = lDet.Rows(0)(2)
        End If
        '// Mesmos valores com os nomes das colunas das janelas de movimento.
        lDic("sequencia_os") = lDic("id_seq_fatd") : lDic("id_os_comercial") = lDic("id_os_fatd") : lDic("id_sub_os_comercial") = lDic("id_sub_os_fatd")
        Return lDic
    End Function

    '// Troca, retirada ou instalação de equipamento numa unidade (regulador, compensador, medidor, ramal).
    Private Function Mv_Eq_Dmv(ByVal pItem As String, ByVal pUnit As String, ByVal pNew As Object, ByVal pOld As Object, ByVal pUnitId As Object, ByVal pDt_Install As Object,
                               ByVal pDt_Retired As Object, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean,
                               ByVal pRegion_New As Object, ByVal pRegion_Old As Object, ByVal pObservation As String, ByVal pSequence_Os As Object, ByVal pOs As Object,
                               ByVal pSub_Os As Object, ByVal pPat As Object, ByVal pPat_Det_New As Object, ByVal pPat_Det_Old As Object, ByVal pLaudo As Object,
                               ByVal pDs_Laudo As String, ByVal pSaida As Object, ByVal pDs_Saida As String, ByVal pAnalise As String, ByVal pParecer As String,
                               Optional ByVal pExtra As Dictionary(Of String, Object) = Nothing) As Boolean
        ' One transaction covers both dmv rows and every item, unit and _pat update of the
        ' exchange, so they commit together or are rolled back together.
        Mv_Begin()
        Try
            '// A retirada é a linha pai (id_parent = 0) e a instalação a filha: é a linha que o estorno seleciona.
            Dim lParent As Double = 0
            Dim lValues As Dictionary(Of String, Object)
            ' The old item is handled first because its dmv id is needed as id_parent for the
            ' install row. With only a new item, lParent stays 0 and the install becomes the
            ' top-level row.
            If Mv_Num(pOld) > 0 Then
                ' The removal uses the _Old motive, region and pat_det; the install uses the _New
                ' ones. Observation, order, pat and warehouse fields are shared by both rows.
                lValues = Mv_Common(pMotive_Old, pRegion_Old, pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
                ' Extra values are applied after Mv_Common and override keys with the same name.
                ' Add_Call_Extension_Dmv uses this to add qtd_uc.
                If pExtra IsNot Nothing Then For Each lKv In pExtra : lValues(lKv.Key) = lKv.Value : Next
                ' Only the removal receives pDeactivates; the install below always passes False.
                lParent = Mv_Item_Dmv(pItem, pUnit, Mv_Num(pOld), Mv_Num(pUnitId), False, pDt_Retired, pDeactivates, 0, lValues)
            End If
            If Mv_Num(pNew) > 0 Then
                lValues = Mv_Common(pMotive_New, pRegion_New, pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
                If pExtra IsNot Nothing Then For Each lKv In pExtra : lValues(lKv.Key) = lKv.Value : Next
                Mv_Item_Dmv(pItem, pUnit, Mv_Num(pNew), Mv_Num(pUnitId), True, pDt_Install, False, lParent, lValues)
            End If
            ' True when either side had an id. When both are 0, nothing was written, the level
            ' closes with ROLLBACK if outermost, and the result is False.
            Return Mv_End(Mv_Num(pNew) > 0 OrElse Mv_Num(pOld) > 0)
        Catch ex As Exception
            ' Closes this level before rethrowing, so the counter stays balanced and the outermost
            ' level rolls back.
            Mv_End(False)
            Throw
        End Try
    End Function

    '// Grava as linhas de detalhe de laudo ou saída (grade) em <tabela>, ligadas à movimentação.
    Private Sub Mv_Details(ByVal pGrid As DataGridView, ByVal pTable As String, ByVal pItem As String, ByVal pIdDmv As Double)
        ' Without a grid or a movement id, no detail is written.
        If pGrid Is Nothing OrElse pIdDmv <= 0 Then Exit Sub
        For Each lRow As DataGridViewRow In pGrid.Rows
            If lRow.IsNewRow Then Continue For
            Dim lValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each lCell As DataGridViewCell In lRow.Cells
                ' Every column except id is copied through Mv_Cell. The grid's column names become
                ' the table's column names, and names the table lacks are dropped by Mv_Filter.
                If lCell.OwningColumn.Name.ToLower <> "id" Then lValues(lCell.OwningColumn.Name) = Mv_Cell(lCell)
            Next
            ' Set after the cell loop, so a grid column of the same name cannot replace the link
            ' to the movement.
            lValues("id_" & pItem & "_dmv") = pIdDmv
            Mv_Insert(pTable, lValues)
        Next
    End Sub

    '// Movimento de itens de rede a partir das grades da janela: instalar, retirar, laudo e saída.
    Private Function Mv_Grid_Dmv(ByVal pItem As String, ByVal pInstall As DataGridView, ByVal pRemove As DataGridView, ByVal pLaudo As DataGridView, ByVal pSaida As DataGridView) As Boolean
        ' Every grid row, plus the laudo and saída details, is written in one transaction.
        Mv_Begin()
        Try
            Dim lParent As Double = 0
            ' Removals come before installs, so the first valid removed row becomes the parent of
            ' every other row in the call. Example: removals A and B and install C; A gets
            ' id_parent 0 and id 100, and B and C get id_parent 100. With no removals, the first
            ' installed row is the parent.
            For Each lGrid As DataGridView In {pRemove, pInstall}
                If lGrid Is Nothing Then Continue For
                For Each lRow As DataGridViewRow In lGrid.Rows
                    ' Rows without a positive id_<item> are skipped, including the grid's new-row
                    ' placeholder. Every grid passed here needs both an id_<item> column and an id
                    ' column.
                    If lRow.IsNewRow OrElse Mv_Num(lRow.Cells("id_" & pItem).Value) <= 0 Then Continue For
                    Dim lValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    For Each lCell As DataGridViewCell In lRow.Cells
                        lValues(lCell.OwningColumn.Name) = Mv_Cell(lCell)
                    Next
                    ' The grid's id cell holds the dmv id written back after a previous save. It
                    ' is removed so it is never sent as the new row's id.
                    lValues.Remove("id")
                    Dim lIsInstall As Boolean = lGrid Is pInstall
                    Dim lDeactivates As Boolean = Mv_Num(Mv_Get(lValues, "id_tipo_eq_movimento")) = 3
                    ' This overrides whatever situation the grid shows. Installs get the installed
                    ' situation; removals always get Id_Situation_Retired, whether or not they
                    ' deactivate. Mv_Item_Dmv then uses this value for the item.
                    lValues("id_situacao_" & pItem) = If(lIsInstall, Mv_Situation(pItem, True, False), Id_Situation_Retired)
                    ' The date is dt_instalacao for installs and dt_retirado for removals, falling
                    ' back to the row's dt_movimento; Mv_Item_Dmv then falls back to today. No
                    ' unit is linked.
                    Dim lId As Double = Mv_Item_Dmv(pItem, "", Mv_Num(lValues("id_" & pItem)), 0, lIsInstall,
                                                    If(Mv_Date(Mv_Get(lValues, If(lIsInstall, "dt_instalacao", "dt_retirado"))), Mv_Get(lValues, "dt_movimento")),
                                                    lDeactivates, lParent, lValues)
                    If lParent = 0 Then lParent = lId
                    ' The new dmv id is written back into the row, so the window can see which
                    ' line each grid row produced.
                    lRow.Cells("id").Value = lId
                Next
            Next
            ' Details attach to the parent row only. With no parent, Mv_Details writes nothing.
            Mv_Details(pLaudo, pItem & "_laudo_dmv", pItem, lParent)
            Mv_Details(pSaida, pItem & "_saida_dmv", pItem, lParent)
            ' False, and so a rollback when outermost, when no row produced a movement.
            Return Mv_End(lParent > 0)
        Catch ex As Exception
            Mv_End(False)
            Throw
        End Try
    End Function

    '// Movimento a partir dos parâmetros (ramal, medidor): o antigo é retirado, o novo instalado.
    Private Function Mv_Parameters_Dmv(ByVal pItem As String, ByVal pOld As Dmv_Parameters, ByVal pNew As Dmv_Parameters, ByVal pLaudo As DataGridView, ByVal pSaida As DataGridView) As Boolean
        ' Index 0 is the old item, removed; index 1 is the new item, installed. The parent rule is
        ' the same as in the grid version.
        Mv_Begin()
        Try
            Dim lParent As Double = 0
            For lIndex As Integer = 0 To 1
                Dim lPar As Dmv_Parameters = If(lIndex = 0, pOld, pNew)
                Dim lInstall As Boolean = lIndex = 1
                ' A side whose Id_Table is not positive is skipped.
                If Mv_Num(lPar.Id_Table) <= 0 Then Continue For
                Dim lValues As Dictionary(Of String, Object) = Mv_Common(lPar.Id_Type_Motive_Moviment, lPar.Id_Region, lPar.Observation, lPar.Id_Sequence_Os, lPar.Protocol,
                                                                         lPar.SubProtocol, lPar.Id_Pat, lPar.Id_Pat_Det, lPar.Id_Report_Warehouse, lPar.Ds_Report_Warehouse,
                                                                         lPar.Id_Out_Warehouse, lPar.Ds_Out_Warehouse, lPar.Validation, lPar.Notion)
                '// Id_Situation_Table traz a situação atual do item: o item passa a instalado / retirado.
                lValues("id_situacao_" & pItem) = If(pItem = "ramal_ligacao", If(lInstall, Id_Call_Extension_Situation_Installed, Id_Call_Extension_Situation_Retired), 0)
                ' The item-specific fields are copied as given. Those that are not columns of
                ' <item>_dmv are dropped by Mv_Filter.
                lValues("id_segmento_condutor") = lPar.Id_Segment_Conductor : lValues("qt_fases") = lPar.Amount_Phases : lValues("qt_fios") = lPar.Amount_Yarn
                lValues("qtd_uc") = lPar.Amount_Unity : lValues("vl_comprimento") = lPar.Vl_Length : lValues("vl_total_comprimento") = lPar.Vl_Total_Length
                lValues("vl_total_kg_fase") = lPar.Vl_Total_Kilo_Phase : lValues("vl_total_kg_neutro") = lPar.Vl_Total_Kilo_Neutral
                lValues("id_material_almox_fase") = lPar.Id_Material_Warehouse_Phase : lValues("id_material_almox_neutro") = lPar.Id_Material_Warehouse_Neutral
                lValues("id_material_almox") = lPar.Id_Material_Warehouse : lValues("zona") = lPar.Identifier_Zone : lValues("livro") = lPar.Identifier_Book
                lValues("conta") = lPar.Identifier_Account : lValues("id_prj") = lPar.Id_Prj
                ' The unit is always un_consumidor. Each side's Deactivates flag is passed, but on
                ' the install side it only reaches the desativa column.
                Dim lId As Double = Mv_Item_Dmv(pItem, "un_consumidor", Mv_Num(lPar.Id_Table), lPar.Id_Unity, lInstall, lPar.Dt_Moviment, lPar.Deactivates,
                                                lParent, lValues)
                If lParent = 0 Then lParent = lId
            Next
            ' Laudo and saída details attach to the parent row. Add_Eq_Meterage_Dmv passes Nothing
            ' for both grids, so no details are written.
            Mv_Details(pLaudo, pItem & "_laudo_dmv", pItem, lParent)
            Mv_Details(pSaida, pItem & "_saida_dmv", pItem, lParent)
            ' The result is False when neither side had an id.
            Return Mv_End(lParent > 0)
        Catch ex As Exception
            Mv_End(False)
            Throw
        End Try
    End Function

#End Region

#Region "Add_*_Dmv"

    ''' <summary>
    ''' Regulator exchange on a regulator unit. The Long regions pass as Object and go through
    ''' Mv_Num in Mv_Common.
    ''' </summary>
    Public Function Add_Eq_Regulator_Dmv(ByVal pId_New As Object, ByVal pId_Old As Object, ByVal pId_Unit As Object, ByVal pDt_Install As Object, ByVal pDt_Retired As Object,
                                         ByVal pRule As String, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean, ByVal pRegion_New As Long,
                                         ByVal pRegion_Old As Long, ByVal pObservation As String, ByVal pSequence_Os As Object, ByVal pOs As Object, ByVal pSub_Os As Object,
                                         ByVal pPat As Object, ByVal pPat_Det_New As Object, ByVal pPat_Det_Old As Object, ByVal pLaudo As Object, ByVal pDs_Laudo As String,
                                         ByVal pSaida As Object, ByVal pDs_Saida As String, ByVal pAnalise As String, ByVal pParecer As String) As Boolean
        Return Mv_Eq_Dmv("eq_regulador", "un_regulador", pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates, pRegion_New, pRegion_Old,
                         pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
    End Function

    ''' <summary>
    ''' Same path as the regulator, for a reactive compensator on its own unit table.
    ''' </summary>
    Public Function Add_Eq_Compensator_Reactive_Dmv(ByVal pId_New As Object, ByVal pId_Old As Object, ByVal pId_Unit As Object, ByVal pDt_Install As Object, ByVal pDt_Retired As Object,
                                                    ByVal pRule As String, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean, ByVal pRegion_New As Long,
                                                    ByVal pRegion_Old As Long, ByVal pObservation As String, ByVal pSequence_Os As Object, ByVal pOs As Object, ByVal pSub_Os As Object,
                                                    ByVal pPat As Object, ByVal pPat_Det_New As Object, ByVal pPat_Det_Old As Object, ByVal pLaudo As Object, ByVal pDs_Laudo As String,
                                                    ByVal pSaida As Object, ByVal pDs_Saida As String, ByVal pAnalise As String, ByVal pParecer As String) As Boolean
        Return Mv_Eq_Dmv("eq_compensador_reativo", "un_compensador_reativo", pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates,
                         pRegion_New, pRegion_Old, pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
    End Function

    '// Medidor numa unidade consumidora (instalação, retirada, troca).
    Public Function Add_Eq_Meterage_Dmv(ByVal pId_New As Double, ByVal pId_Old As Double, ByVal pId_Unit As Double, ByVal pDt_Install As Object, ByVal pDt_Retired As Object,
                                        ByVal pRule As String, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean, ByVal pRegion_New As Object,
                                        ByVal pRegion_Old As Object, ByVal pObservation As String, ByVal pSequence_Os As Object, Optional ByVal pOs As Object = 0, Optional ByVal pSub_Os As Object = 0,
                                        Optional ByVal pPat As Object = 0, Optional ByVal pPat_Det_New As Object = 0, Optional ByVal pPat_Det_Old As Object = 0, Optional ByVal pLaudo As Object = 0,
                                        Optional ByVal pDs_Laudo As String = "", Optional ByVal pSaida As Object = 0, Optional ByVal pDs_Saida As String = "",
                                        Optional ByVal pAnalise As String = "", Optional ByVal pParecer As String = "") As Boolean
        ' Meter exchange on a consumer unit. The optional arguments default to 0 or "", which
        ' Mv_Common treats as not informed.
        Return Mv_Eq_Dmv("eq_medidor", "un_consumidor", pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates, pRegion_New, pRegion_Old,
                         pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer)
    End Function

    ''' <summary>
    ''' Parameter-object form of the meter movement. No laudo or saída grids are passed, so no
    ''' detail rows are written.
    ''' </summary>
    Public Function Add_Eq_Meterage_Dmv(ByVal pOld As Dmv_Parameters, ByVal pNew As Dmv_Parameters) As Boolean
        Return Mv_Parameters_Dmv("eq_medidor", pOld, pNew, Nothing, Nothing)
    End Function

    '// Ramal de ligação de uma unidade consumidora (instalação, retirada, troca).
    Public Function Add_Call_Extension_Dmv(ByVal pId_New As Double, ByVal pId_Old As Double, ByVal pId_Unit As Double, ByVal pDt_Install As Object, ByVal pDt_Retired As Object,
                                           ByVal pRule As String, ByVal pMotive_New As Object, ByVal pMotive_Old As Object, ByVal pDeactivates As Boolean, ByVal pRegion_New As Object,
                                           ByVal pRegion_Old As Object, ByVal pAmount_Unity As Integer, ByVal pObservation As String, Optional ByVal pSequence_Os As Object = 0,
                                           Optional ByVal pOs As Object = 0, Optional ByVal pSub_Os As Object = 0, Optional ByVal pPat As Object = 0, Optional ByVal pPat_Det_New As Object = 0,
                                           Optional ByVal pPat_Det_Old As Object = 0, Optional ByVal pLaudo As Object = 0, Optional ByVal pDs_Laudo As String = "",
                                           Optional ByVal pSaida As Object = 0, Optional ByVal pDs_Saida As String = "", Optional ByVal pAnalise As String = "",
                                           Optional ByVal pParecer As String = "") As Boolean
        ' pAmount_Unity travels as an extra value, qtd_uc, so it lands in ramal_ligacao_dmv when
        ' that table has the column.
        Return Mv_Eq_Dmv("ramal_ligacao", "un_consumidor", pId_New, pId_Old, pId_Unit, pDt_Install, pDt_Retired, pMotive_New, pMotive_Old, pDeactivates, pRegion_New, pRegion_Old,
                         pObservation, pSequence_Os, pOs, pSub_Os, pPat, pPat_Det_New, pPat_Det_Old, pLaudo, pDs_Laudo, pSaida, pDs_Saida, pAnalise, pParecer,
                         Mv_Dic("qtd_uc", pAmount_Unity))
    End Function

    Public Function Add_Call_Extension_Dmv(ByVal pOld As Dmv_Parameters, ByVal pNew As Dmv_Parameters, ByVal pLaudo As DataGridView, ByVal pSaida As DataGridView) As Boolean
        ' Parameter-object form of the ramal movement. Laudo and saída grids are written against
        ' the parent row.
        Return Mv_Parameters_Dmv("ramal_ligacao", pOld, pNew, pLaudo, pSaida)
    End Function

    '// Ligação ou desligamento da unidade consumidora: grava un_consumidor_dmv e a situação/posição/datas da unidade.
    Public Function Add_Un_consumer_Dmv(ByVal pId As Double, ByVal pDate As Object, ByVal pRule As String, ByVal pType_Unc As Object, ByVal pDeactivates As Boolean,
                                        ByVal pRegion_New As Object, ByVal pRegion_Old As Object, ByVal pObservation As String, ByVal pSequence_Os As Object,
                                        Optional ByVal pOs As Object = 0, Optional ByVal pSub_Os As Object = 0, Optional ByVal pPat As Object = 0,
                                        Optional ByVal pPat_Det_New As Object = 0, Optional ByVal pPat_Det_Old As Object = 0, Optional ByVal pLaudo As Object = 0,
                                        Optional ByVal pDs_Laudo As String = "", Optional ByVal pSaida As Object = 0, Optional ByVal pDs_Saida As String = "") As Boolean
        ' A zero or negative unit id returns False before any transaction is opened.
        If pId <= 0 Then Return False
        ' Only the exact Turn_On rule counts as a connection. Any other rule text, including
        ' empty, is handled as a disconnection.
        Dim lOn As Boolean = pRule = Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_On
        Dim lDate As Date = If(Mv_Date(pDate), Now.Date)
        Mv_Begin()
        Try
            ' The motive is 0. A connection uses the new region and new pat_det. A disconnection
            ' prefers the old region when it is positive, else the new one, and uses the old
            ' pat_det.
            Dim lValues As Dictionary(Of String, Object) = Mv_Common(0, If(lOn, pRegion_New, If(Mv_Num(pRegion_Old) > 0, pRegion_Old, pRegion_New)), pObservation, pSequence_Os, pOs,
                                                                     pSub_Os, pPat, If(lOn, pPat_Det_New, pPat_Det_Old), pLaudo, pDs_Laudo, pSaida, pDs_Saida, "", "")
            Dim lUnit As DataTable = Mv_Table("SELECT * FROM `un_consumidor` WHERE `id` = ?", pId)
            ' Mv_End is called before returning even here, so the nesting counter stays balanced.
            If lUnit.Rows.Count = 0 Then Return Mv_End(False)
            ' A snapshot of the unit's zone, book, account and current meter and ramal, limited to
            ' the columns the table has.
            For Each lCol As String In {"zlc", "zona", "livro", "conta", "id_eq_medidor", "id_ramal_ligacao"}
                If lUnit.Columns.Contains(lCol) Then lValues(lCol) = lUnit.Rows(0)(lCol)
            Next
            '// No desligamento a janela já desvinculou ramal e medidor: vale o último movimento do item na unidade (instalação, ou a retirada desta data).
            For Each lItem As String In If(lOn, {}, {"eq_medidor", "ramal_ligacao"})
                ' The second expression is 1 when the item's last included movement in this unit
                ' was an install or happened on lDate. Example: meter 57 removed today for this
                ' disconnection gives 1, so id_eq_medidor becomes 57. A removal on an earlier date
                ' gives 0, so the field stays 0.
                Dim lLast As DataTable = Mv_Table("SELECT `id_" & lItem & "`, `id_tipo_eq_movimento` = 1 OR DATE(`dt_movimento`) = ? FROM `" & lItem & "_dmv` WHERE `id_un_consumidor` = ? AND `id_tipo_situacao_dmv` = ? ORDER BY `id` DESC LIMIT 1", lDate.Date, pId, Id_Type_Movement_Situation_Include)
                ' Filled only when the unit's own column is 0 or NULL; on connection the snapshot
                ' is used as read.
                If Mv_Num(lValues("id_" & lItem)) <= 0 AndAlso lLast.Rows.Count > 0 AndAlso Mv_Num(lLast.Rows(0)(1)) = 1 Then lValues("id_" & lItem) = lLast.Rows(0)(0)
            Next
            lValues("id_un_consumidor") = pId : lValues("id_tipo_unc_movimento") = Mv_Num(pType_Unc)
            lValues("id_tipo_situacao_dmv") = Id_Type_Movement_Situation_Include : lValues("dt_movimento") = lDate
            lValues("desativa") = If(pDeactivates, 1, 0)
            ' The dmv row and the unit share the same new situation value.
            lValues("id_situacao_un_consumidor") = If(lOn, Id_Un_Consumer_Situation_Turn_On, Id_Un_Consumer_Situation_Turn_Off)
            Mv_Insert("un_consumidor_dmv", lValues)
            Dim lUpd As Dictionary(Of String, Object) = Mv_Dic("id_situacao_un_consumidor", lValues("id_situacao_un_consumidor"),
                                                               "id_posicao_un_consumidor", If(lOn, CDbl(Id_Un_Consumer_Position_In_Turn_On), Id_Un_Consumer_Position_In_Turn_Off))
            ' A connection writes dt_ligacao and dt_conexao; a disconnection writes
            ' dt_desligamento.
            If lOn Then lUpd("dt_ligacao") = lDate : lUpd("dt_conexao") = lDate Else lUpd("dt_desligamento") = lDate
            ' Only a disconnection with deactivation also writes dt_desativacao.
            If Not lOn AndAlso pDeactivates Then lUpd("dt_desativacao") = lDate
            ' The base table is written first, then _dlo, which is created with the unit's id when
            ' it is missing.
            Mv_Update("un_consumidor", pId, lUpd)
            Mv_Update("un_consumidor_dlo", pId, lUpd)
            Return Mv_End(True)
        Catch ex As Exception
            Mv_End(False)
            Throw
        End Try
    End Function

    Public Function Add_Un_consumer_Dmv(ByVal pParameters As Dmv_Parameters) As Boolean
        '// A janela de ramal/medidor dá a unidade em Id_Table e a regra do equipamento (instalar liga, retirar desliga).
        With pParameters
            ' The unit id is Id_Table when positive, else Id_Unity. The equipment-install rule
            ' becomes the connection rule; any other Rule_Mov passes unchanged, so a removal rule
            ' counts as a disconnection. The same region and pat_det are given as both new and
            ' old.
            Return Add_Un_consumer_Dmv(If(Mv_Num(.Id_Table) > 0, Mv_Num(.Id_Table), .Id_Unity), .Dt_Moviment,
                                       If(.Rule_Mov = Clas_Objetos.CO_Rule_Mov_Eq_Install, Clas_Objetos.CO_Rule_Mov_Un_Consumer_Turn_On, .Rule_Mov), .Id_Type_Unc_Movement, .Deactivates, .Id_Region, .Id_Region, .Observation, .Id_Sequence_Os,
                                       .Protocol, .SubProtocol, .Id_Pat, .Id_Pat_Det, .Id_Pat_Det, .Id_Report_Warehouse, .Ds_Report_Warehouse, .Id_Out_Warehouse, .Ds_Out_Warehouse)
        End With
    End Function

    ''' <summary>
    ''' Each grid needs an id_segmento_baixa_tensao column and an id column that receives the dmv
    ''' id.
    ''' </summary>
    Public Function Add_Segment_Lower_Voltage_Dmv(ByVal pInstall As DataGridView, ByVal pRemove As DataGridView, ByVal pLaudo As DataGridView, ByVal pSaida As DataGridView) As Boolean
        Return Mv_Grid_Dmv("segmento_baixa_tensao", pInstall, pRemove, pLaudo, pSaida)
    End Function

    ''' <summary>
    ''' Same grid routine and requirements, keyed by id_segmento_media_tensao.
    ''' </summary>
    Public Function Add_Segment_Medium_Voltage_Dmv(ByVal pInstall As DataGridView, ByVal pRemove As DataGridView, ByVal pLaudo As DataGridView, ByVal pSaida As DataGridView) As Boolean
        Return Mv_Grid_Dmv("segmento_media_tensao", pInstall, pRemove, pLaudo, pSaida)
    End Function

    Public Function Add_Notable_Point_Dmv(ByVal pInstall As DataGridView, ByVal pRemove As DataGridView, ByVal pLaudo As DataGridView, ByVal pSaida As DataGridView,
                                          ByVal pCall_Forms As Clas_Forms.Call_Forms) As Boolean
        ' Same grid routine, keyed by id_ponto_notavel.
        Return Mv_Grid_Dmv("ponto_notavel", pInstall, pRemove, pLaudo, pSaida)
    End Function

    '// Controle de movimentações: registra a ação (estorno) sobre uma linha <entidade>_dmv.
    Public Function Add_Control_Dmv(ByVal pId_Dmv As Double, ByVal pTable As String, ByVal pSituation As Object, ByVal pType_Reverse As Object,
                                    ByVal pObservation As String, ByVal pId_Pat As Double) As Boolean
        ' Backticks are stripped from the table name before it is stored. The result is True when
        ' the insert returned a positive id.
        Return Mv_Insert("controle_dmv", Mv_Dic("id_dmv", pId_Dmv, "tabela", pTable.Replace("`", ""), "id_tipo_situacao_dmv", Mv_Num(pSituation),
                                                "id_tipo_estorno_dmv", Mv_Num(pType_Reverse), "observacao", pObservation & "", "id_pat", pId_Pat, "dt_movimento", Now)) > 0
    End Function

#End Region

#Region "Upd_* (situações, vínculos e clientes pendentes)"

    '// Situação da linha de movimentação (incluída / estornada).
    Public Function Upd_Situation_Tables_Dmv(ByVal pTable As String, ByVal pId As Double, ByVal pSituation As Object) As Boolean
        ' Backticks are stripped so a quoted name still matches Mv_Columns. Only the situation and
        ' the audit columns change.
        Return Mv_Update(pTable.Replace("`", ""), pId, Mv_Dic("id_tipo_situacao_dmv", Mv_Num(pSituation)))
    End Function

    '// Situação e data de um item: pInstalled grava a data de instalação, senão limpa a de instalação e grava a de retirada.
    Private Function Mv_Upd_Item_Situation(ByVal pItem As String, ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean) As Boolean
        ' A zero or negative id counts as success, unlike Mv_Update, so callers can pass 0 for an
        ' absent item.
        If pId <= 0 Then Return True
        ' A date in year 1900 or earlier, such as #1/1/1900#, is written as NULL.
        Dim lDate As Object = If(Mv_Date(pDate), DBNull.Value)
        Dim lValues As Dictionary(Of String, Object) = Mv_Dic("id_situacao_" & pItem, pSituation, "dt_movimentacao", lDate)
        ' Installed writes dt_instalacao, otherwise dt_retirado; the other date column is not
        ' touched here.
        If pInstalled Then lValues("dt_instalacao") = lDate Else lValues("dt_retirado") = lDate
        ' And, not AndAlso: the _dlo update runs even when the base update fails. The result is
        ' True only when both succeed.
        Return Mv_Update(pItem, pId, lValues) And Mv_Update(pItem & "_dlo", pId, lValues)
    End Function

    Public Function Upd_Eq_Meterage_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pPosition As Integer, ByVal pInstalled As Boolean) As Boolean
        Return Mv_Upd_Item_Situation("eq_medidor", pId, pSituation, pDate, pInstalled)
    End Function

    Public Function Upd_Call_Extension_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pPosition As Integer, ByVal pInstalled As Boolean) As Boolean
        Return Mv_Upd_Item_Situation("ramal_ligacao", pId, pSituation, pDate, pInstalled)
    End Function

    Public Function Upd_Segment_Lower_Voltage_Situation(ByVal pId As Double, ByVal pSituation As Double, ByVal pDate As Date, ByVal pInstalled As Boolean) As Boolean
        Return Mv_Upd_Item_Situation("segmento_baixa_tensao", pId, pSituation, pDate, pInstalled)
    End Function

    '// Liga o medidor à unidade consumidora.
    Public Function Upd_Un_Consumer_Eq_Meterage(ByVal pId_Eq_Meterage As Object, ByVal pId_Un_Consumer As Object) As Boolean
        ' Mv_Num turns Nothing or "" into 0, which clears the link. Both tables are always
        ' written, and a non-positive unit id makes the result False.
        Dim lValues As Dictionary(Of String, Object) = Mv_Dic("id_eq_medidor", Mv_Num(pId_Eq_Meterage))
        Return Mv_Update("un_consumidor", Mv_Num(pId_Un_Consumer), lValues) And Mv_Update("un_consumidor_dlo", Mv_Num(pId_Un_Consumer), lValues)
    End Function

    '// Liga o ramal de ligação à unidade consumidora.
    Public Function Upd_Un_Consumer_Call_Extension(ByVal pId_Call_Extension As Double, ByVal pId_Un_Consumer As Double) As Boolean
        Dim lValues As Dictionary(Of String, Object) = Mv_Dic("id_ramal_ligacao", pId_Call_Extension)
        ' Both updates run, and the result is True only when both succeed.
        Return Mv_Update("un_consumidor", pId_Un_Consumer, lValues) And Mv_Update("un_consumidor_dlo", pId_Un_Consumer, lValues)
    End Function

    '// Move todas as unidades consumidoras de um ramal para outro.
    Public Function Upd_Un_Consumer_Group_Call_Extension(ByVal pId_Old As Double, ByVal pId_New As Double) As Boolean
        ' Both ramal ids must be positive; otherwise nothing is written and the result is False.
        If pId_Old <= 0 OrElse pId_New <= 0 Then Return False
        For Each lTable As String In {"un_consumidor", "un_consumidor_dlo"}
            If Mv_Columns(lTable).Contains("id_ramal_ligacao") Then
                ' Every unit pointing at the old ramal moves, in each table that has the column.
                ' The result is True whatever the row count.
                Clas_MySQL.Execute_Parameters("UPDATE `" & lTable & "` SET `id_ramal_ligacao` = ? WHERE `id_ramal_ligacao` = ?", pId_New, pId_Old)
            End If
        Next
        Return True
    End Function

    '// Ativa/desativa o segmento de baixa tensão no projeto.
    Public Function Upd_Prj_Segment_Lower_Voltage_Active(ByVal pId_Prj As Double, ByVal pId_Segment As Double, ByVal pActive As Boolean) As Boolean
        ' Missing ids mean there is nothing to do, and this counts as success.
        If pId_Prj <= 0 OrElse pId_Segment <= 0 Then Return True
        Clas_MySQL.Execute_Parameters("UPDATE `prj_segmento_baixa_tensao` SET `ativo` = ? WHERE `id_prj` = ? AND `id_segmento_baixa_tensao` = ?", If(pActive, 1, 0), pId_Prj, pId_Segment)
        Return True
    End Function

    '// Pendências de medidor da unidade: marca (ou desmarca no estorno) a troca como verificada.
    Public Sub Upd_Clients_Meterage_Pending(ByVal pId_Un_Consumer As Double, ByVal pId_Old As Double, ByVal pId_New As Double, ByVal pDate As Date, ByVal pChecked As Boolean)
        ' Only the row with this exact unit, old-meter and new-meter triple changes. pChecked
        ' False sets verifica back to 0; dt_movimento is written either way.
        Clas_MySQL.Execute_Parameters("UPDATE `clientes_medidores_pendentes` SET `verifica` = ?, `dt_movimento` = ? WHERE `id_falcon` = ? AND `id_eq_medidor_old` = ? AND `id_eq_medidor_new` = ?",
                                      If(pChecked, 1, 0), pDate, pId_Un_Consumer, pId_Old, pId_New)
    End Sub

    '// Desativação pendente executada: a linha da unidade com o seu medidor e ramal.
    Public Sub Upd_Clients_Pending_Disable(ByVal pId As Double, ByVal pId_Eq_Meterage As Long, ByVal pId_Call_Extension As Long, ByVal pDate As Object)
        ' IFNULL makes a NULL meter or ramal match an argument of 0. Example: a pending row with
        ' no ramal matches pId_Call_Extension 0. An invalid date is stored as NULL.
        Clas_MySQL.Execute_Parameters("UPDATE `clientes_pendentes_desativacao` SET `verifica` = 1, `dt_movimento` = ? WHERE `id` = ? AND IFNULL(`id_eq_medidor`, 0) = ? AND IFNULL(`id_ramal_ligacao`, 0) = ?",
                                      If(Mv_Date(pDate), DBNull.Value), pId, pId_Eq_Meterage, pId_Call_Extension)
    End Sub

    Public Sub Upd_Clients_Call_Extension_Pending(ByVal pId_Un_Consumer As Double, ByVal pId_Call_Extension As Object)
        ' Marks every pending ramal row of the unit as verified and stores the ramal id, with
        ' Nothing becoming 0.
        Clas_MySQL.Execute_Parameters("UPDATE `clientes_ramal_pendentes` SET `verifica` = 1, `id_ramal_ligacao` = ? WHERE `id_falcon` = ?", Mv_Num(pId_Call_Extension), pId_Un_Consumer)
    End Sub

    '// A pendência vira a unidade consumidora gravada a partir dela.
    Public Sub Upd_Clients_Pending(ByVal pId_Clients_Pending As Double, ByVal pId_Un_Consumer As Double)
        ' Links the pending client to the unit created from it and marks it verified.
        Clas_MySQL.Execute_Parameters("UPDATE `clientes_pendentes` SET `id_falcon` = ?, `verifica` = 1 WHERE `id` = ?", pId_Un_Consumer, pId_Clients_Pending)
    End Sub

    Public Sub Upd_Clients_Pending_Change(ByVal pId_Un_Consumer As Double, ByVal pId_Old As Object, ByVal pId_New As Object)
        ' Same match as Upd_Clients_Meterage_Pending, but it only sets verifica to 1 and leaves
        ' the date alone.
        Clas_MySQL.Execute_Parameters("UPDATE `clientes_medidores_pendentes` SET `verifica` = 1 WHERE `id_falcon` = ? AND `id_eq_medidor_old` = ? AND `id_eq_medidor_new` = ?",
                                      pId_Un_Consumer, Mv_Num(pId_Old), Mv_Num(pId_New))
    End Sub

    Public Sub Upd_Clients_Pending_New_Connection(ByVal pId_Un_Consumer As Double, ByVal pId_Eq_Meterage As Double, ByVal pDate As Object)
        ' Matches the unit and meter pair. A missing date is stored as NULL in dt_conexao.
        Clas_MySQL.Execute_Parameters("UPDATE `clientes_pendentes_ligacao` SET `verifica` = 1, `dt_conexao` = ? WHERE `id_falcon` = ? AND `id_eq_medidor` = ?",
                                      If(Mv_Date(pDate), DBNull.Value), pId_Un_Consumer, pId_Eq_Meterage)
    End Sub

#End Region

#Region "Set_Dmv_* (preenche as janelas de movimento)"

    ''' <summary>
    ''' Nothing or DBNull adds no filter. A number, even as text, becomes a situation filter when it
    ''' is positive and no filter otherwise. Any other text is used as a raw condition. Example:
    ''' ("eq_transformador", 3) gives "`id_situacao_eq_transformador` = 3", and "0" gives "".
    ''' </summary>
    Private Function Mv_Criterion(ByVal pItem As String, ByVal pCriterion As Object) As String
        If pCriterion Is Nothing OrElse IsDBNull(pCriterion) Then Return ""
        If IsNumeric(pCriterion) Then Return If(CDbl(pCriterion) > 0, "`id_situacao_" & pItem & "` = " & CDbl(pCriterion), "")
        Return CStr(pCriterion)
    End Function

    Public Sub Set_Dmv_Eq_Regulator(ByVal pForm As Form, ByVal pId As Object, ByVal pSuffix As String)
        ' The fill result is discarded; Mv_Num turns a non-numeric id into 0, which fills nothing.
        Mv_Fill_Item(pForm, "eq_regulador", Mv_Num(pId), pSuffix)
    End Sub

    Public Sub Set_Dmv_Eq_Compensator_Reactive(ByVal pForm As Form, ByVal pId As Double, ByVal pSuffix As String)
        Mv_Fill_Item(pForm, "eq_compensador_reativo", pId, pSuffix)
    End Sub

    Public Sub Set_Dmv_Eq_Meterage(ByVal pForm As Form, ByVal pId As Object, ByVal pSuffix As String)
        Mv_Fill_Item(pForm, "eq_medidor", Mv_Num(pId), pSuffix)
    End Sub

    Public Sub Set_Dmv_Conjunct_Meterage(ByVal pForm As Form, ByVal pId As Object, ByVal pSuffix As String)
        Mv_Fill_Item(pForm, "conjunto_medicao", Mv_Num(pId), pSuffix)
    End Sub

    Public Function Set_Dmv_Eq_Disconnector(ByVal pForm As Form, ByVal pId As Double, ByVal pSuffix As String) As Boolean
        Return Mv_Fill_Item(pForm, "eq_seccionador", pId, pSuffix)
    End Function

    Public Function Set_Dmv_Eq_Transformer(ByVal pForm As Form, ByVal pId As Double, ByVal pSuffix As String, ByVal pCriterion As Object) As Boolean
        ' The criterion comes from Mv_Criterion, so a numeric value restricts the transformer to
        ' that situation.
        Return Mv_Fill_Item(pForm, "eq_transformador", pId, pSuffix, Mv_Criterion("eq_transformador", pCriterion))
    End Function

    Public Function Set_Dmv_Notable_Point(ByVal pForm As Form, ByVal pId As Double, ByVal pSuffix As String, ByVal pCriterion As Object) As Boolean
        Return Mv_Fill_Item(pForm, "ponto_notavel", pId, pSuffix, Mv_Criterion("ponto_notavel", pCriterion))
    End Function

    Public Function Set_Dmv_Segment_Lower_Voltage(ByVal pForm As Form, ByVal pId As Double, ByVal pSuffix As String, ByVal pCriterion As Object) As Boolean
        Return Mv_Fill_Item(pForm, "segmento_baixa_tensao", pId, pSuffix, Mv_Criterion("segmento_baixa_tensao", pCriterion))
    End Function

    Public Function Set_Dmv_Segment_Medium_Voltage(ByVal pForm As Form, ByVal pId As Double, ByVal pSuffix As String, ByVal pCriterion As Object) As Boolean
        Return Mv_Fill_Item(pForm, "segmento_media_tensao", pId, pSuffix, Mv_Criterion("segmento_media_tensao", pCriterion))
    End Function

    Public Function Set_Dmv_Call_Extension(ByVal pForm As Form, ByVal pId As Object, ByVal pSuffix As String, ByVal pCriterion As String) As Boolean
        ' & "" turns a Nothing criterion into "", so Mv_Fill_Item can trim it.
        Return Mv_Fill_Item(pForm, "ramal_ligacao", Mv_Num(pId), pSuffix, pCriterion & "")
    End Function

    '// Unidade consumidora pelo id ou, com id 0, pelo critério (ex.: zona/livro/conta).
    Public Function Set_Dmv_Un_Consumer(ByVal pForm As Form, ByVal pId As Double, ByVal pCriterion As String, ByVal pSuffix As String) As Boolean
        Dim lId As Double = pId
        ' With no id, the first unit matching the criterion is used. With neither, lId stays 0 and
        ' the result is False.
        If lId <= 0 AndAlso pCriterion.Trim.Length > 0 Then lId = Mv_Num(Mv_Value("SELECT `id` AS `v` FROM `un_consumidor` WHERE " & pCriterion & " LIMIT 1"))
        Return Mv_Fill_Item(pForm, "un_consumidor", lId, pSuffix)
    End Function

    '// Ordem de serviço do comercial: preenche a janela e devolve a data de execução (hoje quando não há).
    Public Function Set_Dmv_Os_Comercial(ByVal pForm As Form, ByVal pSequence_Os As Double, ByVal pOs As Double, ByVal pSub_Os As Long) As Date
        ' Matches either the OS sequence or the OS and sub-OS pair, in the BD_LinkCenter database.
        Dim lTb As DataTable = Mv_Table("SELECT * FROM `" & Clas_Main.Integracao.BD_LinkCenter & "`.`os_comercial` WHERE `sequencia_os` = ? OR (`id_os_comercial` = ? AND `id_sub_os_comercial` = ?) LIMIT 1",
                                        pSequence_Os, pOs, pSub_Os)
        ' When no OS is found, nothing is filled and the current date and time are returned.
        If lTb.Rows.Count = 0 Then Return Now
        ' An empty suffix writes the unsuffixed controls. The OS id goes to the control named
        ' after id_os_comercial.
        Mv_Fill(pForm, lTb.Rows(0), "os_comercial", "")
        ' A missing dt_execucao column or an invalid date gives the current date and time.
        Return If(Mv_Date(If(lTb.Columns.Contains("dt_execucao"), lTb.Rows(0)("dt_execucao"), Nothing)), Now)
    End Function

    '// Cabeçalho de laudo/saída do almoxarifado: por id ou pela sequência da OS; "outro" pega o próximo da mesma OS.
    Private Function Mv_Warehouse(ByVal pForm As Form, ByVal pTable As String, ByVal pKind As String, ByVal pId As Double, ByVal pSequence_Os As Double,
                                  ByVal pOther As Boolean, ByVal pPrefix As String) As Boolean
        ' Headers are read from the BD_Almox database.
        Dim lSql As String = "SELECT * FROM `" & Clas_Main.Integracao.BD_Almox & "`.`" & pTable & "` WHERE "
        Dim lTb As DataTable
        ' pOther takes the next header of the same OS after the current id. Example: OS 500 with
        ' headers 10 and 14; pId 10 gives 14, and pId 14 gives nothing and False. Without pOther,
        ' a positive id selects that header, else the first one of the OS.
        If pOther Then
            lTb = Mv_Table(lSql & "`sequencia_os` = ? AND `id` > ? ORDER BY `id` LIMIT 1", pSequence_Os, pId)
        ElseIf pId > 0 Then
            lTb = Mv_Table(lSql & "`id` = ?", pId)
        Else
            lTb = Mv_Table(lSql & "`sequencia_os` = ? ORDER BY `id` LIMIT 1", pSequence_Os)
        End If
        If lTb.Rows.Count = 0 Then Return False
        Dim lPrefix As String = If(pPrefix.Length > 0, pPrefix & "_", "")
        For Each lCol As DataColumn In lTb.Columns
            ' descricao is renamed to ds; every other column keeps its name before proper-casing.
            Dim lName As String = StrConv(If(lCol.ColumnName = "id", "id", If(lCol.ColumnName = "descricao", "ds", lCol.ColumnName)), VbStrConv.ProperCase)
            ' Example: kind "Laudo", no prefix, column descricao. Txt_Ds_Laudo_Almox is tried
            ' first, then Txt_Ds_Almox.
            If Not Mv_Set(pForm, "Txt_" & lPrefix & lName & "_" & pKind & "_Almox", lTb.Rows(0)(lCol)) Then Mv_Set(pForm, "Txt_" & lPrefix & lName & "_Almox", lTb.Rows(0)(lCol))
        Next
        ' True means a header row was found, even if no control received a value.
        Return True
    End Function

    Public Function Set_Dmv_Laudo_Almoxarifado(ByVal pForm As Form, ByVal pId As Double, ByVal pSequence_Os As Long, ByVal pOther As Boolean,
                                               Optional ByVal pCriterion As String = "", Optional ByVal pPrefix As String = "") As Boolean
        Return Mv_Warehouse(pForm, "report_warehouse", "Laudo", pId, pSequence_Os, pOther, pPrefix)
    End Function

    Public Function Set_Dmv_Requisicao_Almoxarifado(ByVal pForm As Form, ByVal pId As Double, ByVal pSequence_Os As Long, Optional ByVal pOs As Double = 0,
                                                    Optional ByVal pSub_Os As Long = 0, Optional ByVal pOther As Boolean = False, Optional ByVal pPrefix As String = "") As Boolean
        Return Mv_Warehouse(pForm, "out_warehouse", "Saida", pId, pSequence_Os, pOther, pPrefix)
    End Function

    '// Linhas de detalhe do laudo/saída (materiais) acrescentadas à grade da movimentação, com o projeto.
    Private Sub Mv_Warehouse_Dwg(ByVal pGrid As DataGridView, ByVal pTable As String, ByVal pKey As String, ByVal pId As Object, ByVal pDs As String, ByVal pMaterials As String,
                                 ByVal pClear As Boolean, ByVal pId_Prj As Object, ByVal pSg_Prj As String, ByVal pDs_Prj As String)
        ' Without pClear, the rows are appended to those already in the grid.
        If pClear Then pGrid.Rows.Clear()
        Dim lSql As String = "SELECT * FROM `" & Clas_Main.Integracao.BD_Almox & "`.`" & pTable & "` WHERE `" & pKey & "` = ?"
        ' Each material in the list passes through Mv_Num, so only numbers reach the SQL. Example:
        ' "3, 7,x" becomes "IN (3,7,0)".
        If pMaterials.Trim.Length > 0 Then lSql &= " AND `id_material` IN (" & String.Join(",", pMaterials.Split(","c).Select(Function(s) Mv_Num(s.Trim))) & ")"
        For Each lRow As DataRow In Mv_Table(lSql, Mv_Num(pId)).Rows
            Dim lIndex As Integer = pGrid.Rows.Add()
            ' pKey "id_laudo" gives id_laudo_almox and ds_laudo_almox, because Substring(3) drops
            ' "id_". These header and project values win over detail columns of the same name.
            Dim lValues As Dictionary(Of String, Object) = Mv_Dic(pKey & "_almox", pId, "ds_" & pKey.Substring(3) & "_almox", pDs, "id_prj", pId_Prj, "sg_prj", pSg_Prj, "ds_prj", pDs_Prj,
                                                                  "id_material_almox", lRow("id_material"))
            For Each lCol As DataColumn In lRow.Table.Columns
                ' The detail's own id is never copied, so it cannot be taken for the grid's
                ' movement id.
                If lCol.ColumnName <> "id" AndAlso Not lValues.ContainsKey(lCol.ColumnName) Then lValues(lCol.ColumnName) = lRow(lCol)
            Next
            For Each lKv In lValues
                ' Only columns the grid has receive values.
                If pGrid.Columns.Contains(lKv.Key) Then pGrid.Rows(lIndex).Cells(lKv.Key).Value = lKv.Value
            Next
        Next
    End Sub

    Public Sub Set_Dmv_Laudo_Det_Almoxarifado_Dwg(ByVal pGrid As DataGridView, ByVal pId As Object, ByVal pDs As String, ByVal pMaterials As String, ByVal pClear As Boolean,
                                                  ByVal pId_Prj As Object, ByVal pSg_Prj As String, ByVal pDs_Prj As String)
        Mv_Warehouse_Dwg(pGrid, "report_details_warehouse", "id_laudo", pId, pDs, pMaterials, pClear, pId_Prj, pSg_Prj, pDs_Prj)
    End Sub

    Public Sub Set_Dmv_Saida_Det_Almoxarifado_Dwg(ByVal pGrid As DataGridView, ByVal pId As Object, ByVal pDs As String, ByVal pMaterials As String, ByVal pClear As Boolean,
                                                  ByVal pId_Prj As Object, ByVal pSg_Prj As String, ByVal pDs_Prj As String)
        Mv_Warehouse_Dwg(pGrid, "out_details_warehouse", "id_saida", pId, pDs, pMaterials, pClear, pId_Prj, pSg_Prj, pDs_Prj)
    End Sub

#End Region

#Region "Patrimônio (PAT)"

    '// Período do patrimônio vigente na data (ou o de id informado), filtrado pelo tipo de patrimônio; preenche Txt_Id_Pat, Txt_Ds_Pat e as datas.
    Public Sub Set_Pat_Id(ByVal pForm As Form, ByVal pDate As Date, Optional ByVal pFill As Boolean = True, Optional ByVal pId As Double = 0, Optional ByVal pType As Object = 0)
        ' Only active periods are considered.
        Dim lSql As String = "SELECT `id`, `descricao`, `dt_inicio`, `dt_termino` FROM `pat` WHERE `ativo` = 1"
        Dim lArgs As New List(Of Object)
        ' An id takes priority over the date. With neither, only the type filter applies and the
        ' newest period is chosen.
        If pId > 0 Then
            lSql &= " AND `id` = ?" : lArgs.Add(pId)
        ElseIf Mv_Date(pDate) IsNot Nothing Then
            ' BETWEEN includes both the start and the end day of the period.
            lSql &= " AND ? BETWEEN `dt_inicio` AND `dt_termino`" : lArgs.Add(pDate.Date)
        End If
        If Mv_Num(pType) > 0 Then lSql &= " AND `id_tipo_patrimonio` = ?" : lArgs.Add(Mv_Num(pType))
        ' When periods overlap, the one with the latest start wins.
        Dim lTb As DataTable = Mv_Table(lSql & " ORDER BY `dt_inicio` DESC LIMIT 1", lArgs.ToArray())
        ' With pFill False, nothing is written to the window.
        If Not pFill Then Exit Sub
        If lTb.Rows.Count = 0 Then
            ' With no period, the id and description are cleared, but the date boxes keep their
            ' previous contents.
            Mv_Set(pForm, "Txt_Id_Pat", "") : Mv_Set(pForm, "Txt_Ds_Pat", "")
            Exit Sub
        End If
        Mv_Set(pForm, "Txt_Id_Pat", lTb.Rows(0)("id")) : Mv_Set(pForm, "Txt_Ds_Pat", lTb.Rows(0)("descricao"))
        ' Fills the period dates into the text boxes, not the pickers.
        Set_Pat_Period(pForm, lTb.Rows(0)("id"), True, False)
    End Sub

    '// Datas de início/término do período do patrimônio (caixas Txt_Dt_* ou, com pPickers, Dtp_Dt_*).
    Public Sub Set_Pat_Period(ByVal pForm As Form, ByVal pId As Object, ByVal pFill As Boolean, ByVal pPickers As Boolean)
        If Not pFill OrElse Mv_Num(pId) <= 0 Then Exit Sub
        Dim lTb As DataTable = Mv_Table("SELECT `dt_inicio`, `dt_termino` FROM `pat` WHERE `id` = ?", Mv_Num(pId))
        If lTb.Rows.Count = 0 Then Exit Sub
        For Each lCol As String In {"Dt_Inicio", "Dt_Termino"}
            ' A date in year 1900 or earlier shows as an empty box.
            Dim lValue As Object = Mv_Date(lTb.Rows(0)(lCol.ToLower))
            ' Pickers receive only valid dates and otherwise keep their value. Text boxes use the
            ' short date format of the current culture.
            If pPickers Then Mv_Set(pForm, "Dtp_" & lCol, lValue)
            Mv_Set(pForm, "Txt_" & lCol, If(lValue Is Nothing, "", CDate(lValue).ToShortDateString))
        Next
    End Sub

    '// Ordem (ODI instalação / ODD desativação) do patrimônio na região: preenche Txt_Id_Pat_Det e Txt_Pat_Det_*_Ordem_Bd_Vida.
    Public Sub Set_Pat_Det_Movement(ByVal pForm As Form, ByVal pId_Pat As Object, ByVal pId_Region As Object, ByVal pDate As Date, ByVal pModel As String, ByVal pSuffix As String)
        ' ODD always uses the _Old controls. Otherwise "New", in any case, uses _New, and anything
        ' else uses no suffix. Example: ("ODI", "new") gives "_New".
        Dim lSuffix As String = If(pModel = "ODD", "_Old", If(pSuffix.Equals("New", StringComparison.OrdinalIgnoreCase), "_New", ""))
        ' Takes the newest order of this model for the given patrimônio and region.
        Dim lTb As DataTable = Mv_Table("SELECT `id`, `cod_ordem_bd_vida`, `modelo_ordem_bd_vida`, `sub_ordem_bd_vida` FROM `pat_det` WHERE `id_pat` = ? AND `id_regiao` = ? AND `modelo_ordem_bd_vida` = ? ORDER BY `id` DESC LIMIT 1",
                                        Mv_Num(pId_Pat), Mv_Num(pId_Region), pModel)
        Dim lRow As DataRow = If(lTb.Rows.Count > 0, lTb.Rows(0), Nothing)
        ' With no match, the id and every order box are cleared.
        Mv_Set(pForm, "Txt_Id_Pat_Det" & lSuffix, If(lRow Is Nothing, "", lRow("id")))
        For Each lCol As String In {"Cod_Ordem_Bd_Vida", "Modelo_Ordem_Bd_Vida", "Sub_Ordem_Bd_Vida"}
            Mv_Set(pForm, "Txt_Pat_Det_" & lCol & lSuffix, If(lRow Is Nothing, "", lRow(lCol.ToLower)))
        Next
    End Sub

    '// Grava um detalhe (ordem por região) do patrimônio a partir dos campos do grupo; 1 = incluído.
    Public Function Save_Det(ByVal pGroup As GroupBox, ByVal pTable As String, ByVal pId_Owner As String, ByVal pDataBase As String, ByVal pInsert As Boolean) As Integer
        ' -1 when the owner id is missing or nothing was inserted; 1 when the row was inserted.
        If Mv_Num(pId_Owner) <= 0 Then Return -1
        Dim lValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each lCtl As Control In pGroup.Controls
            ' Only direct children of the group are read. Txt_Cod_Ordem_Bd_Vida becomes column
            ' cod_ordem_bd_vida, and blank boxes are left out.
            If lCtl.Name.StartsWith("Txt_") AndAlso lCtl.Text.Trim.Length > 0 Then lValues(lCtl.Name.Substring(4).ToLower) = lCtl.Text.Trim
        Next
        ' The owner's id overrides any Txt_Id_Pat box in the group.
        lValues("id_pat") = Mv_Num(pId_Owner)
        ' With pInsert False, nothing is written and the result is -1.
        Return If(pInsert AndAlso Mv_Insert(pTable, lValues, pDataBase) > 0, 1, -1)
    End Function

#End Region

#Region "Projetos e tarefas"

    '// Situação inicial do projeto.
    Public Sub Insert_Prj_Situation(ByVal pId_Prj As Double, ByVal pSituation As Object, ByVal pDate As Date, ByVal pObservation As String)
        If pId_Prj <= 0 Then Exit Sub
        ' An invalid date, or one in year 1900 or earlier, is replaced by the current date and
        ' time.
        Mv_Insert("prj_situacao", Mv_Dic("id_prj", pId_Prj, "id_situacao_projeto", Mv_Num(pSituation), "dt_situacao", If(Mv_Date(pDate), Now), "observacao", pObservation & ""))
    End Sub

    '// Itens instalados (ativos) e retirados (inativos) da movimentação ligados ao projeto: prj_<item>.
    Public Sub Insert_Prj_Tables_Dwg(ByVal pInstall As DataGridView, ByVal pRemove As DataGridView, ByVal pCall_Forms As Clas_Forms.Call_Forms)
        ' Without a project, nothing is written.
        If IsNothing(pCall_Forms) OrElse Mv_Num(pCall_Forms.Id_Project) <= 0 Then Exit Sub
        For Each lGrid As DataGridView In {pInstall, pRemove}
            ' Example: grid "Dwg_Ponto_Notavel_Instalar" gives item "ponto_notavel" and table
            ' prj_ponto_notavel. Both grids must be given, since each one's name is read.
            Dim lItem As String = lGrid.Name.Substring(4).ToLower.Replace("_instalar", "").Replace("_retirar", "")
            For Each lRow As DataGridViewRow In lGrid.Rows
                If lRow.IsNewRow OrElse Mv_Num(lRow.Cells("id_" & lItem).Value) <= 0 Then Continue For
                ' Installed rows get ativo 1 and removed rows ativo 0. Mv_Filter keeps that
                ' explicit 0 instead of defaulting it to 1.
                Mv_Insert("prj_" & lItem, Mv_Dic("id_prj", pCall_Forms.Id_Project, "id_" & lItem, Mv_Num(lRow.Cells("id_" & lItem).Value), "ativo", If(lGrid Is pInstall, 1, 0)))
            Next
        Next
    End Sub

    '// Tarefas: fila de recálculo de um registro (processada fora da janela).
    Private Sub Mv_Job(ByVal pTable As String, ByVal pId As Double, ByVal pRoutine As String)
        ' One row in job_fila per call, holding the table, the record id, the routine name and the
        ' current time.
        Mv_Insert("job_fila", Mv_Dic("tabela", pTable, "id_registro", pId, "rotina", pRoutine, "data_hora", Now))
    End Sub

    Public Sub Create_Job_Notable_Point(ByVal pId As Object)
        Mv_Job("ponto_notavel", Mv_Num(pId), "Create_Job_Notable_Point")
    End Sub

    Public Sub Create_Job_Segment_Lower_Voltage(ByVal pId As Double, ByVal pCriterion As String)
        ' Only the id is queued; the criterion is not stored.
        Mv_Job("segmento_baixa_tensao", pId, "Create_Job_Segment_Lower_Voltage")
    End Sub

    Public Sub Create_Job_Segment_Medium_Voltage(ByVal pId As Double)
        Mv_Job("segmento_media_tensao", pId, "Create_Job_Segment_Medium_Voltage")
    End Sub

    Public Sub Create_Job_Upd_Call_Extension()
        ' Queued with record id 0.
        Mv_Job("ramal_ligacao", 0, "Create_Job_Upd_Call_Extension")
    End Sub

    Public Sub Create_Job_Upd_Eq_Meterage()
        ' Queued with record id 0, like the ramal job.
        Mv_Job("eq_medidor", 0, "Create_Job_Upd_Eq_Meterage")
    End Sub

#End Region

End Module
