Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

'// Motor dos cadastros: lê o registro da tabela (ou da sua visão vw_) para os controles da janela, grava os
'// controles na tabela com as seis colunas comuns, desativa, reativa e marca o registro padrão; cada gravação
'// deixa uma linha na tabela de auditoria.
Partial Public Module Mod_Query

#Region "Declarações"
    ''' <summary>
    ''' Name of the audit table. Add_Audit checks that it exists in the target database before each
    ''' insert, so a database without it keeps no audit trail and the save still succeeds.
    ''' </summary>
    Private Const CO_Audit_Table As String = "auditoria"
    '// Colunas que o motor preenche: os controles da janela não as gravam.
    Private ReadOnly iarr_Common_Columns() As String = {"padrao", "ativo", "dt_cadastro", "id_usuario", "ds_usuario", "data_hora_usuario"}
#End Region

#Region "Pesquisa"
    ''' <summary>
    ''' Carrega nos controles o registro Id (ou o primeiro/anterior/próximo/último) da tabela ou visão, dentro do
    ''' critério do dono. 1 = encontrado, 0 = não encontrado (campos limpos), -1 = nada feito (sem registro
    ''' anterior/posterior, ou falha).
    ''' </summary>
    Public Function Search(ByVal Form_Owner As Form, ByVal Fields() As Control, ByVal Table_Name As String, ByVal Id As Double,
                           Optional ByVal Criterion As String = "", Optional ByVal Navigate_Type As String = "",
                           Optional ByVal DataBase As String = "", Optional ByVal Only_Active As Boolean = False) As Integer
        ' Backticks are removed before the emptiness test, so a name made only of backticks counts
        ' as empty. -1 tells the caller nothing was touched; it does not mean the record is
        ' missing.
        If If(Table_Name, "").Replace("`", "").Trim.Length = 0 Then Return -1
        ' With no control list given, the form's controls bound to this table are gathered by
        ' name, using the table name without backticks.
        If IsNothing(Fields) Then Fields = Clas_Objetos.Get_Fields_Control(Form_Owner, Table_Name.Replace("`", ""))
        ' The active-only filter is applied only when Only_Active is True and the table or view
        ' actually has an ativo column (see Find_Row).
        Dim lrow As DataRow = Find_Row(Table_Name, DataBase, Id, Navigate_Type, Criterion, Only_Active)
        If IsNothing(lrow) Then
            '//Sem registro anterior/posterior: o registro atual fica na janela
            If Is_Step(Navigate_Type) Then Return -1
            ' Only an exact, First or Last lookup that finds nothing gets here. The fields are
            ' cleared and 0 is returned, so the caller can tell "not found" apart from "nothing
            ' done".
            Clas_Objetos.Clear_Fields(Form_Owner, Fields)
            Return 0
        End If
        ' Only controls whose name maps to a column present in the row are written. Every other
        ' control keeps its current value.
        Fill_Fields(Fields, lrow)
        ' The footer reads dt_cadastro, data_hora_usuario, ds_usuario and ativo from the same row.
        ' A view used here needs those columns for the footer to show them; missing ones become
        ' empty text.
        Set_Status_Bar(Form_Owner, lrow)
        Return 1
    End Function

    ''' <summary>Carrega o registro da sub-tabela (Id e modo de navegação) nos controles do seu bloco.</summary>
    Public Sub Search_Sub_Table_Default(ByVal Id As Double, ByVal Table_Name As String, ByVal Fields() As Control,
                                        Optional ByVal Criterion As String = "", Optional ByVal Navigate_Type As String = "",
                                        Optional ByVal DataBase As String = "", Optional ByVal Criterion_Obligatory As String = "",
                                        Optional ByVal Form_Owner As Form = Nothing)
        ' Without a control list there is nothing to fill, so the database is not even queried.
        If IsNothing(Fields) Then Exit Sub
        '//Nome do bloco (material_almox_fase, tipo_tensao_primaria): a tabela de que ele vem
        If Not Valid_Table_Exists(Table_Name, DataBase) Then Table_Name = Clas_Objetos.Get_Block_Table(Split_Name(Table_Name, DataBase)(1), DataBase)
        ' The caller's criterion and the obligatory one are each wrapped in parentheses and joined
        ' with AND, and blank ones are dropped. Inactive rows are always skipped here when the
        ' table has an ativo column.
        Dim lrow As DataRow = Find_Row(Table_Name, DataBase, Id, Navigate_Type, Join_Criterion(Criterion, Criterion_Obligatory), True)
        ' Filling by matching column names happens only when a database is given and
        ' Valida_Schema_Life accepts that name with a trailing dot appended.
        If Not IsNothing(lrow) AndAlso If(DataBase, "").Length > 0 AndAlso Valida_Schema_Life(DataBase & ".") Then
            '//Bloco do banco de ordens (Ordem_Bd_Vida): as caixas recebem as colunas de mesmo nome
            Fill_Fields(Fields, lrow)
        ElseIf Not IsNothing(lrow) Then
            ' Other blocks are filled by Clas_Objetos.Fill_Block rather than by column-name
            ' matching.
            Clas_Objetos.Fill_Block(Fields, lrow)
        ElseIf Not Is_Step(Navigate_Type) Then
            ' A Next or Previous step that finds no row leaves the block untouched. Any other
            ' lookup that finds nothing clears it.
            Clas_Objetos.Clear_Block(Fields)
        End If
    End Sub

    '// O registro pedido: Id exato, ou o primeiro/anterior/próximo/último pela ordem do id.
    Friend Function Find_Row(ByVal pTable As String, ByVal pDataBase As String, ByVal pId As Double, ByVal pNavigate As String,
                             ByVal pCriterion As String, ByVal pOnly_Active As Boolean) As DataRow
        ' "1 = 1" keeps the WHERE clause valid for First and Last, which have no id condition.
        ' This lets the ativo and criterion pieces always be appended with AND.
        Dim lstr_Where As String = "1 = 1"
        Dim lstr_Order As String = ""
        Dim lcol_Values As New List(Of Object)
        ' Example with ids 3, 7 and 9 and pId = 7: Next becomes `id` > 7 ascending, giving 9.
        ' Previous becomes `id` < 7 descending, giving 3. First and Last ignore pId and give 3 and
        ' 9. Any other value, including "", is an exact match on 7.
        Select Case pNavigate
            Case Clas_Objetos.CO_Navigate_First : lstr_Order = " ORDER BY `id`"
            Case Clas_Objetos.CO_Navigate_Last : lstr_Order = " ORDER BY `id` DESC"
            Case Clas_Objetos.CO_Navigate_Next : lstr_Where = "`id` > ?" : lstr_Order = " ORDER BY `id`" : lcol_Values.Add(pId)
            Case Clas_Objetos.CO_Navigate_Previous : lstr_Where = "`id` < ?" : lstr_Order = " ORDER BY `id` DESC" : lcol_Values.Add(pId)
            Case Else : lstr_Where = "`id` = ?" : lcol_Values.Add(pId)
        End Select
        ' The existence check uses the cached column list from Get_Columns. Tables without ativo
        ' are never filtered, so their rows are all reachable.
        If pOnly_Active AndAlso Valid_Column_Exists(pTable, "ativo", pDataBase) Then lstr_Where &= " AND `ativo` = 1"
        ' The criterion is SQL text placed inside parentheses, so an OR inside it stays grouped
        ' and cannot widen the id and ativo conditions before it.
        If If(pCriterion, "").Trim.Length > 0 Then lstr_Where &= " AND (" & pCriterion & ")"
        ' With the ordering, LIMIT 1 picks the single nearest neighbour. Get_Data returns an empty
        ' table when the query fails, so a failure also comes back as Nothing.
        Dim ldt As DataTable = Get_Data("SELECT * FROM " & Sql_Name(pTable, pDataBase) & " WHERE " & lstr_Where & lstr_Order & " LIMIT 1", lcol_Values.ToArray)
        Return If(ldt.Rows.Count = 0, Nothing, ldt.Rows(0))
    End Function

    ''' <summary>
    ''' Only Next and Previous count as steps. First and Last are treated like exact lookups, so
    ''' finding nothing clears the fields.
    ''' </summary>
    Friend Function Is_Step(ByVal pNavigate As String) As Boolean
        Return pNavigate = Clas_Objetos.CO_Navigate_Next OrElse pNavigate = Clas_Objetos.CO_Navigate_Previous
    End Function

    ''' <summary>
    ''' Example: ("a = 1", "", Nothing, "b = 2") gives "(a = 1) AND (b = 2)". If every part is blank
    ''' the result is "", which Find_Row then ignores.
    ''' </summary>
    Friend Function Join_Criterion(ByVal ParamArray pCriteria() As String) As String
        Return String.Join(" AND ", pCriteria.Where(Function(c) If(c, "").Trim.Length > 0).Select(Function(c) "(" & c & ")"))
    End Function

    '// Cada controle recebe a coluna de mesmo nome da linha.
    Friend Sub Fill_Fields(ByVal pFields() As Control, ByVal pRow As DataRow)
        ' Get_Column_Name returns "" for labels, for buttons other than check and radio buttons,
        ' and for names without a known prefix. Those controls are skipped, so extra controls on
        ' the form are harmless.
        For Each lctrl As Control In pFields
            Dim lstr_Column As String = Get_Column_Name(lctrl)
            If lstr_Column.Length > 0 AndAlso pRow.Table.Columns.Contains(lstr_Column) Then Clas_Objetos.Set_Control_Value(lctrl, pRow(lstr_Column))
        Next
    End Sub

    '// Rodapé da janela: data de cadastro, última alteração e usuário.
    Private Sub Set_Status_Bar(ByVal pForm As Control, ByVal pRow As DataRow)
        ' Every StatusStrip anywhere in the form's control tree is updated. Items are matched by
        ' the end of their lowercased name, so prefixed item names still match.
        For Each lctrl As StatusStrip In Clas_Objetos.Get_All_Controls(pForm).OfType(Of StatusStrip)()
            For Each litem As ToolStripItem In lctrl.Items
                Dim lstr_Name As String = litem.Name.ToLower
                If lstr_Name.EndsWith("tssl_data_cadastro") Then
                    litem.Text = "Cadastrado em: " & Format_Column_Date(pRow, "dt_cadastro", "dd/MM/yyyy")
                ElseIf lstr_Name.EndsWith("tssl_ultima_movimentacao") Then
                    litem.Text = "Última Movimentação: " & Format_Column_Date(pRow, "data_hora_usuario", "dd/MM/yyyy HH:mm:ss")
                ElseIf lstr_Name.EndsWith("tssl_usuario_data") Then
                    ' The user name gets the "(registro desativado)" note only when ativo exists,
                    ' is not null and is false. A null ativo gets no note.
                    litem.Text = If(pRow.Table.Columns.Contains("ds_usuario"), pRow("ds_usuario").ToString, "") &
                                 If(pRow.Table.Columns.Contains("ativo") AndAlso Not IsDBNull(pRow("ativo")) AndAlso Not CBool(pRow("ativo")), " (registro desativado)", "")
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns "" when the column is absent or null. Otherwise the value is converted with CDate
    ''' and formatted, e.g. "dd/MM/yyyy".
    ''' </summary>
    Private Function Format_Column_Date(ByVal pRow As DataRow, ByVal pColumn As String, ByVal pFormat As String) As String
        If Not pRow.Table.Columns.Contains(pColumn) OrElse IsDBNull(pRow(pColumn)) Then Return ""
        Return CDate(pRow(pColumn)).ToString(pFormat)
    End Function
#End Region

#Region "Gravação"
    ''' <summary>
    ''' Grava os controles da janela na tabela: inclui (Id 0 = id automático) ou altera o registro Id, com as colunas
    ''' comuns. 1 = gravado, 2 = o Id é de um registro desativado, 0 = nada gravado.
    ''' </summary>
    Public Function Save(ByVal Form_Owner As Form, ByVal Table_Name As String, ByVal Id As Double,
                         Optional ByVal Fields_Owner_Only As Boolean = False, Optional ByVal Image_Lists() As ImageList = Nothing,
                         Optional ByVal Image_Columns() As Object = Nothing, Optional ByVal Picture_Boxes() As PictureBox = Nothing,
                         Optional ByVal List_Views() As ListView = Nothing, Optional ByVal Criterion As String = "",
                         Optional ByVal DataBase As String = "", Optional ByVal Show_Message As Boolean = True) As Integer
        ' When Table_Name carries its own database prefix, that prefix wins over DataBase (see
        ' Split_Name). The same qualified name serves both the UPDATE and the INSERT.
        Dim lstr_Table As String = Sql_Name(Table_Name, DataBase)
        Dim ldt_Columns As DataTable = Get_Columns(Table_Name, DataBase)
        ' An empty column list means the table is unknown or the lookup failed. The function
        ' returns 0 without any message.
        If ldt_Columns.Rows.Count = 0 Then Return 0

        '//Registro existente: desativado devolve 2
        Dim lbln_Exists As Boolean = False
        ' A zero or negative Id skips the lookup, so the record is always inserted with an
        ' automatic id.
        If Id > 0 Then
            ' The lookup ignores ativo so that a deactivated row is still found. Such a row makes
            ' Save return 2 before any control is read, so nothing is written.
            Dim lrow As DataRow = Find_Row(Table_Name, DataBase, Id, "", "", False)
            If Not IsNothing(lrow) Then
                If lrow.Table.Columns.Contains("ativo") AndAlso Not IsDBNull(lrow("ativo")) AndAlso Not CBool(lrow("ativo")) Then Return 2
                lbln_Exists = True
            End If
        End If

        '//Colunas vindas dos controles
        Dim lcol_Names As New List(Of String)
        Dim lcol_Values As New List(Of Object)
        For Each lctrl As Control In Clas_Objetos.Get_Fields_Control(Form_Owner, Split_Name(Table_Name, DataBase)(1), SS_All, DataBase, False)
            Dim lstr_Column As String = Get_Column_Name(lctrl)
            ' id and the six common columns are filled by the engine and are skipped here. When
            ' two controls map to the same column (for example Txt_Descricao and Cbx_Descricao),
            ' only the first one found is saved.
            If lstr_Column = "id" OrElse iarr_Common_Columns.Contains(lstr_Column) OrElse lcol_Names.Contains(lstr_Column) Then Continue For
            Dim lrow_Column As DataRow = Get_Column(Table_Name, lstr_Column, DataBase)
            ' The column's data_type tells Get_Control_Value which type to convert the control's
            ' content to.
            Dim lobj_Value As Object = Clas_Objetos.Get_Control_Value(lctrl, lrow_Column("data_type").ToString)
            '//Coluna obrigatória sem valor
            If IsNothing(lobj_Value) AndAlso lrow_Column("is_nullable").ToString = "NO" AndAlso IsDBNull(lrow_Column("column_default")) Then
                ' The message names the field by its column comment, falling back to the column
                ' name when there is no comment.
                MessageBox.Show("Informe o campo " & If(lrow_Column("column_comment").ToString.Length > 0, lrow_Column("column_comment").ToString, lstr_Column) & ".",
                                Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Focus is given only to a control that is enabled and visible.
                If lctrl.Enabled AndAlso lctrl.Visible Then lctrl.Focus()
                ' Validation stops before any SQL runs, so nothing is written and no audit line is
                ' added.
                Return 0
            End If
            lcol_Names.Add(lstr_Column)
            lcol_Values.Add(lobj_Value)
        Next
        ' When no control maps to a writable column, there is nothing to save.
        If lcol_Names.Count = 0 Then Return 0

        '//Colunas comuns
        Dim lstr_User As String = ""
        ' The audit text is built before id and the common columns are added, so it lists only the
        ' form's data, e.g. "sigla=AB; descricao=NULL".
        Dim lcol_Audit As New List(Of String)
        For i As Integer = 0 To lcol_Names.Count - 1
            lcol_Audit.Add(lcol_Names(i) & "=" & If(lcol_Values(i), "NULL").ToString)
        Next
        If Not lbln_Exists Then
            ' A positive Id that was not found in the table is inserted explicitly as the first
            ' column, instead of letting the database generate one.
            If Id > 0 Then lcol_Names.Insert(0, "id") : lcol_Values.Insert(0, Id)
            ' ativo = 1 and dt_cadastro are set only on insert. An update therefore never changes
            ' the creation date and never reactivates a row.
            If Has_Column(ldt_Columns, "ativo") Then lcol_Names.Add("ativo") : lcol_Values.Add(1)
            If Has_Column(ldt_Columns, "dt_cadastro") Then lcol_Names.Add("dt_cadastro") : lcol_Values.Add(Now)
        End If
        ' The user columns are added on both insert and update, so every save refreshes who made
        ' the last change and when.
        Add_User_Columns(ldt_Columns, lcol_Names, lcol_Values)

        Dim ldbl_Id As Double = Id
        Try
            ' Exec_Sql and Get_Scalar take this same lock again, which the same thread is allowed
            ' to do. Holding it across the INSERT and LAST_INSERT_ID keeps other threads'
            ' statements from running in between. MySQL keeps LAST_INSERT_ID per connection.
            SyncLock Lock_Db
                If lbln_Exists Then
                    ' The Id is appended last because it fills the final ? in the WHERE clause.
                    lcol_Values.Add(Id)
                    Exec_Sql("UPDATE " & lstr_Table & " SET " & String.Join(", ", lcol_Names.Select(Function(c) "`" & c & "` = ?")) & " WHERE `id` = ?", lcol_Values.ToArray)
                Else
                    Exec_Sql("INSERT INTO " & lstr_Table & " (" & String.Join(", ", lcol_Names.Select(Function(c) "`" & c & "`")) & ") VALUES (" &
                             String.Join(", ", lcol_Names.Select(Function(c) "?")) & ")", lcol_Values.ToArray)
                    ' When the insert used an explicit positive Id, that Id is kept. Only an
                    ' automatic insert reads the generated value.
                    If Id <= 0 Then ldbl_Id = CDbl(Get_Scalar("SELECT LAST_INSERT_ID()"))
                End If
            End SyncLock
        Catch ex As Exception
            ' Any exception shows the database message and returns 0. No audit line is written and
            ' the form is left unchanged.
            MessageBox.Show("Não foi possível gravar o registro." & vbCrLf & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        End Try

        ' The audit line is written only after a successful write, and outside the lock.
        Add_Audit(Table_Name, DataBase, ldbl_Id, If(lbln_Exists, "Alteração", "Inclusão"), String.Join("; ", lcol_Audit))
        '//O id gerado volta para a janela
        Dim lctrl_Id As Control = Clas_Objetos.Find_Control(Form_Owner, "Txt_Id")
        ' Writing the id back to Txt_Id lets the next save from the same window update this record
        ' instead of inserting another one.
        If Not IsNothing(lctrl_Id) Then lctrl_Id.Text = ldbl_Id.ToString
        ' The record is read again so the footer shows the creation and change timestamps that
        ' were just stored.
        Dim lrow_Saved As DataRow = Find_Row(Table_Name, DataBase, ldbl_Id, "", "", False)
        If Not IsNothing(lrow_Saved) Then Set_Status_Bar(Form_Owner, lrow_Saved)
        If Show_Message Then MessageBox.Show("Registro " & ldbl_Id & " gravado com sucesso.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return 1
    End Function

    ''' <summary>Reativa (ativo = 1) o registro Id nas tabelas dadas.</summary>
    Public Function Save_Reactivate(ByVal Tables_Name() As String, ByVal Id As Double, Optional ByVal Criterion As String = "", Optional ByVal DataBase As String = "") As Boolean
        ' A non-positive Id changes nothing and returns False.
        If Id <= 0 Then Return False
        Dim lint_Rows As Integer = 0
        ' Each table is updated on its own. The result is True when at least one row in any of the
        ' tables changed.
        For Each lstr_Table As String In Tables_Name
            lint_Rows += Set_Active(lstr_Table, DataBase, Id, 1, Criterion, "Reativação")
        Next
        Return lint_Rows > 0
    End Function

    ''' <summary>Pergunta e desativa (ativo = 0) o registro Id; True quando desativou.</summary>
    Public Function Exclude(ByVal Form_Owner As Form, ByVal Table_Name As String, ByVal Id As Double, Optional ByVal DataBase As String = "",
                            Optional ByVal Criterion As String = "", Optional ByVal Show_Message As Boolean = True) As Boolean
        If Id <= 0 Then Return False
        ' The default button is No (Button2). The table's readable comment is lowercased inside
        ' the question.
        If MessageBox.Show("Deseja excluir o registro " & Id & " de " & Get_Table_Comment(Table_Name, DataBase).ToLower & "?", Default_MessageBox_System,
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Return False
        ' Exclusion is a soft delete: the row stays with ativo = 0. Active-only searches then skip
        ' it, and Save returns 2 for it.
        Return Set_Active(Table_Name, DataBase, Id, 0, Criterion, "Exclusão") > 0
    End Function

    ''' <summary>
    ''' The parameter values follow the order of the SET list: ativo, then the user columns the
    ''' table has, then the id for the WHERE clause.
    ''' </summary>
    Private Function Set_Active(ByVal pTable As String, ByVal pDataBase As String, ByVal pId As Double, ByVal pActive As Integer, ByVal pCriterion As String, ByVal pOperation As String) As Integer
        Dim ldt_Columns As DataTable = Get_Columns(pTable, pDataBase)
        Dim lcol_Names As New List(Of String) From {"ativo"}
        Dim lcol_Values As New List(Of Object) From {pActive}
        Add_User_Columns(ldt_Columns, lcol_Names, lcol_Values)
        lcol_Values.Add(pId)
        Dim lint_Rows As Integer = Exec_Sql("UPDATE " & Sql_Name(pTable, pDataBase) & " SET " & String.Join(", ", lcol_Names.Select(Function(c) "`" & c & "` = ?")) &
                                            " WHERE `id` = ?" & If(If(pCriterion, "").Trim.Length > 0, " AND (" & pCriterion & ")", ""), lcol_Values.ToArray)
        ' An audit line is added only when the UPDATE reports at least one changed row.
        If lint_Rows > 0 Then Add_Audit(pTable, pDataBase, pId, pOperation, "ativo=" & pActive)
        Return lint_Rows
    End Function

    ''' <summary>Marca o registro Id como o padrão da tabela (padrao = 1 só nele, dentro do critério).</summary>
    Public Sub Set_Default_Registry(ByVal Table_Name As String, ByVal Id As Object, Optional ByVal Criterion As String = "", Optional ByVal DataBase As String = "")
        ' Val accepts text or numbers. An empty or non-numeric value gives 0, and the method
        ' exits.
        Dim ldbl_Id As Double = Val(Id)
        If ldbl_Id <= 0 Then Exit Sub
        ' `id` = ? evaluates to 1 on the chosen row and 0 on every other row in scope, so one
        ' UPDATE both sets and clears the flag. A criterion limits the rows affected, e.g. to
        ' those of one group.
        Exec_Sql("UPDATE " & Sql_Name(Table_Name, DataBase) & " SET `padrao` = (`id` = ?)" & If(If(Criterion, "").Trim.Length > 0, " WHERE (" & Criterion & ")", ""), ldbl_Id)
        Add_Audit(Table_Name, DataBase, ldbl_Id, "Padrão", "padrao=1")
        ' The confirmation is shown even when the UPDATE matched no row.
        MessageBox.Show("Registro " & ldbl_Id & " definido como padrão.", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Uses a DataTable.Select filter expression over the column list cached by Get_Columns.
    ''' </summary>
    Private Function Has_Column(ByVal pColumns As DataTable, ByVal pName As String) As Boolean
        Return pColumns.Select("column_name = '" & pName & "'").Length > 0
    End Function

    Private Sub Add_User_Columns(ByVal pColumns As DataTable, ByVal pNames As List(Of String), ByVal pValues As List(Of Object))
        ' Each user column is added only when the table has it: id, name, then time.
        If Has_Column(pColumns, "id_usuario") Then pNames.Add("id_usuario") : pValues.Add(User_Id())
        If Has_Column(pColumns, "ds_usuario") Then pNames.Add("ds_usuario") : pValues.Add(User_Name())
        If Has_Column(pColumns, "data_hora_usuario") Then pNames.Add("data_hora_usuario") : pValues.Add(Now)
    End Sub

    '// Linha da auditoria (Visualize_Audit a mostra).
    Private Sub Add_Audit(ByVal pTable As String, ByVal pDataBase As String, ByVal pId As Double, ByVal pOperation As String, ByVal pData As String)
        ' The tabela column stores only the table part of the name, without the database.
        If Not Valid_Table_Exists(CO_Audit_Table, pDataBase) Then Exit Sub
        Exec_Sql("INSERT INTO " & Sql_Name(CO_Audit_Table, pDataBase) & " (`tabela`, `id_registro`, `operacao`, `dados`, `id_usuario`, `ds_usuario`, `data_hora`) VALUES (?, ?, ?, ?, ?, ?, ?)",
                 Split_Name(pTable, pDataBase)(1), pId, pOperation, pData, User_Id(), User_Name(), Now)
    End Sub

    Private Function User_Id() As Object
        ' With no logged-in user id, the value is Nothing, so id_usuario is stored as NULL.
        Return If(Usuario.Id > 0, CObj(Usuario.Id), Nothing)
    End Function

    Private Function User_Name() As String
        ' With no logged-in user name, the operating-system login name is used.
        Return If(Usuario.Nome.Length > 0, Usuario.Nome, Environment.UserName)
    End Function
#End Region

#Region "Rede: posições, fases e simbologia"
    ''' <summary>
    ''' Posição, no ponto notável, da ponta do segmento de média tensão que chega nele (posicao_1 ou posicao_2, o segmento
    ''' ativo primeiro). Com dois argumentos, o primeiro é a unidade seccionadora do segmento (0 = qualquer) e o segundo o ponto.
    ''' "0" quando nenhum segmento chega no ponto.
    ''' </summary>
    Public Function Get_Position_Medium_Voltage_Segment(ByVal Id As Double, Optional ByVal Id_Notable_Point As Long = 0) As String
        ' Example: Get_Position_Medium_Voltage_Segment(5) looks at point 5 with no unit filter.
        ' Get_Position_Medium_Voltage_Segment(12, 5) looks at point 5 and only at segments of unit
        ' 12.
        Dim ldbl_Point As Double = If(Id_Notable_Point > 0, Id_Notable_Point, Id)
        Dim ldbl_Disconnector As Double = If(Id_Notable_Point > 0, Id, 0)
        ' IF returns posicao_1 when the point is end 1, otherwise posicao_2. "? = 0 OR" switches
        ' the unit filter off. Active segments come first, then the lowest id. No row gives "0".
        Return Val(If(Get_Scalar("SELECT IF(`id_ponto_notavel_1` = ?, `posicao_1`, `posicao_2`) FROM " & Sql_Name(Clas_Objetos.CO_Table_Segmento_Media_Tensao) &
                                 " WHERE (`id_ponto_notavel_1` = ? OR `id_ponto_notavel_2` = ?) AND (? = 0 OR `id_un_seccionador` = ?) ORDER BY `ativo` DESC, `id` LIMIT 1",
                                 ldbl_Point, ldbl_Point, ldbl_Point, ldbl_Disconnector, ldbl_Disconnector), 0)).ToString
    End Function

    ''' <summary>Quantidade de fases do tipo de fase de conexão escolhido na caixa (tipo_fase_conexao.qt_fases).</summary>
    Public Function Get_Number_Phases(ByVal Txt_Id_Tipo_Fase_Conexao As TextBox) As String
        ' Val of the text box content means an empty box looks up id 0. An unknown type gives "0".
        Return Val(If(Get_Scalar("SELECT `qt_fases` FROM " & Sql_Name(Clas_Objetos.CO_Table_Tipo_Fase_Conexao) & " WHERE `id` = ?", Val(Txt_Id_Tipo_Fase_Conexao.Text)), 0)).ToString
    End Function

    ''' <summary>Id da unidade seccionadora pelo código de instalação (0 quando não existe).</summary>
    Public Function Get_Id_Un_Disconnector_By_Installation(ByVal Installation As Object) As Double
        ' A Nothing code becomes "" after trimming. Active units are preferred, then the lowest
        ' id.
        Return Val(If(Get_Scalar("SELECT `id` FROM " & Sql_Name(Clas_Objetos.CO_Table_Un_Seccionador) & " WHERE `instalacao` = ? ORDER BY `ativo` DESC, `id` LIMIT 1", If(Installation, "").ToString.Trim), 0))
    End Function

    ''' <summary>Traz da unidade seccionadora para a janela do equipamento os dados que seguem a unidade.</summary>
    Public Sub Set_Fields_Unity_Disconnector(ByVal Form_Owner As Form, ByVal Id As String)
        Clas_Objetos.Set_Fields_Unity(Form_Owner, Clas_Objetos.CO_Table_Un_Seccionador, Val(Id))
    End Sub

    ''' <summary>True quando outro ponto notável ativo já está nas coordenadas reais (X e Y zerados não são comparados).</summary>
    Public Function Valid_NoX_NoY_Exists_Notable_Point(ByVal Id As Double, ByVal NoX As Double, ByVal NoY As Double) As Boolean
        ' Both coordinates at zero means no position was entered, so no duplicate is reported.
        If NoX = 0 AndAlso NoY = 0 Then Return False
        ' The point's own id is excluded so that editing a point does not match itself. Only
        ' active points count.
        Return Not IsNothing(Get_Scalar("SELECT `id` FROM " & Sql_Name(Clas_Objetos.CO_Table_Ponto_Notavel) & " WHERE `r_nox` = ? AND `r_noy` = ? AND `id` <> ? AND `ativo` = 1 LIMIT 1", NoX, NoY, Id))
    End Function

    '// Arquivo de simbologia mais usado pelos registros da tabela com os mesmos tipos (colunas = valores),
    '// fora o próprio registro; "" quando nenhum registro desses tipos tem símbolo.
    Private Function Simbology_In_Use(ByVal pTable As String, ByVal pId As Double, ByVal pWhere As String, ParamArray pValues() As Object) As String
        ' Rows are grouped by file, and the most used file comes first. Ties go to the file with
        ' the newest row. The parameters are pId first, then pValues in the order of the ? marks
        ' in pWhere. A null result gives "".
        Return If(Get_Scalar("SELECT `arquivo_simbologia` FROM " & Sql_Name(pTable) & " WHERE `id` <> ? AND IFNULL(`arquivo_simbologia`, '') <> '' AND " & pWhere &
                             " GROUP BY `arquivo_simbologia` ORDER BY COUNT(*) DESC, MAX(`id`) DESC LIMIT 1", {CObj(pId)}.Concat(pValues).ToArray), "").ToString
    End Function

    Public Function Get_Simbology_File_Transformer(ByVal Id As Long, ByVal Id_Tipo_Unidade_Transformador As Long, ByVal Id_Tipo_Posto_Transformacao As Long, ByVal Cia As Boolean) As String
        ' Cia is compared as 1 or 0, and a null cia counts as 0.
        Return Simbology_In_Use(Clas_Objetos.CO_Table_Un_Transformador, Id, "`id_tipo_unidade_transformador` = ? AND `id_tipo_posto_transformacao` = ? AND IFNULL(`cia`, 0) = ?",
                                Id_Tipo_Unidade_Transformador, Id_Tipo_Posto_Transformacao, If(Cia, 1, 0))
    End Function

    Public Function Get_Simbology_File_Compensator_Reactive(ByVal Id_Tipo_Compensador_Reativo As Long, ByVal Id_Tipo_Unidade As Long) As String
        ' With 0 as the own id, the `id` <> ? test leaves out only a row whose id is 0.
        Return Simbology_In_Use(Clas_Objetos.CO_Table_Un_Compensador_Reativo, 0, "`id_tipo_compensador_reativo` = ? AND `id_tipo_unidade` = ?", Id_Tipo_Compensador_Reativo, Id_Tipo_Unidade)
    End Function

    Public Function Get_Simbology_File_Disconnector(ByVal Id_Tipo_Unidade As Long) As String
        Return Simbology_In_Use(Clas_Objetos.CO_Table_Un_Seccionador, 0, "`id_tipo_unidade` = ?", Id_Tipo_Unidade)
    End Function

    Public Function Get_Simbology_File_Regulator(ByVal Id_Tipo_Unidade As Object) As String
        ' Val turns the object argument into a number before it is bound.
        Return Simbology_In_Use(Clas_Objetos.CO_Table_Un_Regulador, 0, "`id_tipo_unidade` = ?", Val(Id_Tipo_Unidade))
    End Function

    Public Function Get_Simbology_File_Consumer_Unit(ByVal Id_Tipo_Padrao_Medicao As Long) As String
        Return Simbology_In_Use(Clas_Objetos.CO_Table_Un_Consumidor, 0, "`id_tipo_padrao_medicao` = ?", Id_Tipo_Padrao_Medicao)
    End Function

    Public Function Get_Simbology_File_Notable_Point_Protected(ByVal Id_Pn_Estrutura_Protecao As Object) As String
        Return Simbology_In_Use(Clas_Objetos.CO_Table_Ponto_Notavel_Protecoes, 0, "`id_pn_estrutura_protecao` = ?", Val(Id_Pn_Estrutura_Protecao))
    End Function

    ''' <summary>Símbolo do ponto notável pelo tipo, tipo e material da estrutura e tipo de simbologia da situação (Get_Type_Simbology_Notable_Point).</summary>
    Public Function Get_Simbology_File_Notable_Point(ByVal Id_Tipo_Ponto_Notavel As Long, ByVal Id_Estrutura_Tipo As Long, ByVal Id_Estrutura_Material As Long, ByVal Type_Simbology As Object) As String
        ' The subquery takes each row's situation imagem_key. A row with no situation yields '',
        ' which matches a Nothing Type_Simbology.
        Return Simbology_In_Use(Clas_Objetos.CO_Table_Ponto_Notavel, 0, "`id_tipo_ponto_notavel` = ? AND `id_estrutura_tipo` = ? AND `id_estrutura_material` = ? AND " &
                                "IFNULL((SELECT `imagem_key` FROM " & Sql_Name(Clas_Objetos.CO_Table_Situacao_Ponto_Notavel) & " s WHERE s.`id` = `id_situacao_ponto_notavel`), '') = ?",
                                Id_Tipo_Ponto_Notavel, Id_Estrutura_Tipo, Id_Estrutura_Material, If(Type_Simbology, "").ToString)
    End Function
#End Region

#Region "Ordem das colunas do usuário"
    ''' <summary>Guarda para o usuário a ordem (DisplayIndex) de todas as colunas da grade (cnf_usuario_coluna), que Upd_DataGrigView_DisplayIndex aplica.</summary>
    Public Sub Save_Cnf_User_Display_Index_All_Columns(ByRef DataGridView As DataGridView)
        ' Without the settings table in the default database, nothing is stored.
        If Not Valid_Table_Exists("cnf_usuario_coluna") Then Exit Sub
        ' The user's previous rows for this grid (keyed by the grid's Name) are deleted and
        ' rewritten while holding the lock. Other threads' statements cannot run between the
        ' delete and the inserts.
        SyncLock Lock_Db
            Exec_Sql("DELETE FROM " & Sql_Name("cnf_usuario_coluna") & " WHERE `id_usuario` = ? AND `grade` = ?", Usuario.Id, DataGridView.Name)
            For Each lcol As DataGridViewColumn In DataGridView.Columns
                ' One row is written per column, hidden columns included, with its current
                ' DisplayIndex.
                Exec_Sql("INSERT INTO " & Sql_Name("cnf_usuario_coluna") & " (`id_usuario`, `grade`, `coluna`, `indice`) VALUES (?, ?, ?, ?)", Usuario.Id, DataGridView.Name, lcol.Name, lcol.DisplayIndex)
            Next
        End SyncLock
    End Sub
#End Region

End Module
