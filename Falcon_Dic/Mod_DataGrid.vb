Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

'// Grades das listas e das sub-tabelas: carga com critério, totais/filtros da barra e exportação.
Public Module Mod_DataGrid

#Region "Carga"
    ''' <summary>Carrega a tabela (ou a sua visão vw_) com o critério nas grades; cabeçalhos pelos comentários das colunas. A totalização é chamada pelo nome na janela da grade.</summary>
    Public Sub Load_Sub_Tables_DataGridView(ByVal Table_Name As String, ByVal DataGridViews() As DataGridView, ByVal Criterion As String,
                                            Optional ByVal Method_Totalize As String = "", Optional ByVal Clear_Columns As Boolean = True,
                                            Optional ByVal Status_Bar As StatusStrip = Nothing, Optional ByVal DataBase As String = "",
                                            Optional ByVal Show_Inactive As Boolean = False, Optional ByVal Search_Setting As Integer = -1,
                                            Optional ByVal Show_Id As Boolean = False)
        Dim lstr_Table As String = Split_Name(Table_Name, DataBase)(1)
        Dim lstr_Source As String = If(Valid_Table_Exists("vw_" & lstr_Table, DataBase), "vw_" & lstr_Table, lstr_Table)
        '//Critérios montados por partes podem começar com o " AND " da parte que faltou
        Criterion = Text.RegularExpressions.Regex.Replace(If(Criterion, ""), "^\s*AND\s+", "", Text.RegularExpressions.RegexOptions.IgnoreCase)
        Dim lstr_Sql As String = "SELECT * FROM " & Sql_Name(lstr_Source, DataBase) & " WHERE " & If(Criterion.Trim.Length > 0, Criterion, "1 = 1") &
                                 If(Not Show_Inactive AndAlso Valid_Column_Exists(lstr_Source, "ativo", DataBase), " AND `ativo` = 1", "") &
                                 " ORDER BY `id`"
        Dim ldt As DataTable = Get_Data(lstr_Sql)
        For Each ldwg As DataGridView In DataGridViews
            If Clear_Columns Then ldwg.Columns.Clear()
            ldwg.AutoGenerateColumns = True
            '//Sem auto-ajuste durante a troca: o Mono mede as colunas novas em linhas que ainda não têm as suas células
            Dim lAuto As DataGridViewAutoSizeColumnsMode = ldwg.AutoSizeColumnsMode
            ldwg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            ldwg.DataSource = ldt
            ldwg.AutoSizeColumnsMode = lAuto
            Fill_Headers(ldwg, lstr_Source, DataBase)
            '//Colunas que a configuração de pesquisa não mostra ficam ocultas (continuam na grade para a janela)
            If Search_Setting >= 0 Then
                Dim lcol_Shown As List(Of String) = Get_Columns_Setting(lstr_Source, Search_Setting, DataBase).Select(Function(r) r("column_name").ToString).ToList
                For Each lcol As DataGridViewColumn In ldwg.Columns
                    If Not lcol_Shown.Contains(lcol.Name) Then lcol.Visible = False
                Next
            End If
            If If(Method_Totalize, "").Trim.Length > 0 AndAlso Not IsNothing(ldwg.FindForm) Then CallByName(ldwg.FindForm, Method_Totalize, CallType.Method, ldwg)
        Next
        If Not IsNothing(Status_Bar) AndAlso Status_Bar.Items.Count > 0 Then Status_Bar.Items(Status_Bar.Items.Count - 1).Text = ldt.Rows.Count & " registro(s)"
    End Sub

    ''' <summary>Preenche a grade com as linhas do SELECT da janela.</summary>
    Public Sub Fill_DataGridView(ByVal Sql As String, ByVal DataGridView As DataGridView)
        DataGridView.DataSource = Get_Data(Sql)
    End Sub

    ''' <summary>Troca os cabeçalhos da grade já carregada pelos comentários das colunas das tabelas (cada uma no seu banco).</summary>
    Public Sub Fill_DataGrigView_Replace_Headers(ByVal DataGridView As DataGridView, ByVal Owner As Object, ByVal Tables_Name() As String, ByVal DataBases() As String, ByVal Alias_Tables() As String)
        For i As Integer = 0 To If(Tables_Name, {}).Length - 1
            Fill_Headers(DataGridView, Tables_Name(i), If(DataBases IsNot Nothing AndAlso i < DataBases.Length, DataBases(i), ""))
        Next
    End Sub

    Private Sub Fill_Headers(ByVal pDwg As DataGridView, ByVal pTable As String, ByVal pDataBase As String)
        For Each lrow As DataRow In Get_Columns(pTable, pDataBase).Rows
            Dim lstr_Column As String = lrow("column_name").ToString
            If pDwg.Columns.Contains(lstr_Column) AndAlso lrow("column_comment").ToString.Length > 0 Then pDwg.Columns(lstr_Column).HeaderText = lrow("column_comment").ToString
        Next
    End Sub
#End Region

#Region "Ordem das colunas do usuário"
    ''' <summary>Aplica à grade a ordem de colunas guardada para o usuário (cnf_usuario_coluna).</summary>
    Public Sub Upd_DataGrigView_DisplayIndex(ByRef DataGridView As DataGridView)
        If Not Valid_Table_Exists("cnf_usuario_coluna") Then Exit Sub
        For Each lrow As DataRow In Get_Data("SELECT `coluna`, `indice` FROM " & Sql_Name("cnf_usuario_coluna") & " WHERE `id_usuario` = ? AND `grade` = ?", Usuario.Id, DataGridView.Name).Rows
            Dim lstr_Column As String = lrow("coluna").ToString
            If DataGridView.Columns.Contains(lstr_Column) AndAlso CInt(lrow("indice")) < DataGridView.Columns.Count Then DataGridView.Columns(lstr_Column).DisplayIndex = CInt(lrow("indice"))
        Next
    End Sub
#End Region

#Region "Totais e filtros da barra"
    '// Chaves da linha para os botões da barra: Urbano/Rural pela região, Distribuidora/Outros pelo proprietário padrão,
    '// Grupo_Media_Tensao/Grupo_Baixa_Tensao pelo tipo de grupo de tensão.
    Private Function Row_Keys(ByVal pRow As DataGridViewRow, ByVal pOwner_Default As String) As String()
        Return {If(Cell_Text(pRow, "ds_regiao").ToLower.Contains("rur"), "rural", "urbano"), If(Cell_Text(pRow, "id_proprietario") = pOwner_Default, "distribuidora", "outros"),
                "grupo_" & New String(Cell_Text(pRow, "ds_tipo_grupo_tensao").ToLower.Normalize(Text.NormalizationForm.FormD).Where(Function(c) Globalization.CharUnicodeInfo.GetUnicodeCategory(c) <> Globalization.UnicodeCategory.NonSpacingMark).ToArray).Replace(" ", "_")}
    End Function

    '// Chave do item da barra: o que vem depois de _Qtd_ ou _Km_ (Tsp_X_Tst_Qtd_Grupo_Media_Tensao -> grupo_media_tensao).
    Private Function Item_Key(ByVal pName As String) As String
        Dim lstr_Name As String = pName.ToLower
        Dim lint As Integer = Math.Max(lstr_Name.IndexOf("_qtd_") + 5, lstr_Name.IndexOf("_km_") + 4)
        Return If(lint < 5, "", lstr_Name.Substring(lint))
    End Function

    Private Function Owner_Default() As String
        Return If(Get_Scalar("SELECT `id` FROM " & Sql_Name("proprietario") & " WHERE `padrao` = 1 LIMIT 1"), "").ToString
    End Function

    Private Function Cell_Text(ByVal pRow As DataGridViewRow, ByVal pColumn As String) As String
        If Not pRow.DataGridView.Columns.Contains(pColumn) Then Return ""
        Return If(pRow.Cells(pColumn).Value, "").ToString
    End Function

    ''' <summary>Mostra nas caixas da barra (Tst_Qtd_/Tst_Km_) a quantidade ou a extensão em km (vl_comprimento em metros) das linhas por chave.</summary>
    Public Sub Totalize_Sub_Tables_DataGridView_Toolstrip(ByVal DataGridView As DataGridView, ByVal Tool_Strips() As ToolStrip)
        Dim lcol_Rows As List(Of DataGridViewRow) = DataGridView.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
        Dim lstr_Default As String = Owner_Default()
        Dim lcol_Keys As List(Of String()) = lcol_Rows.Select(Function(r) Row_Keys(r, lstr_Default)).ToList
        For Each ltsp As ToolStrip In Tool_Strips
            For Each litem As ToolStripTextBox In ltsp.Items.OfType(Of ToolStripTextBox)()
                Dim lstr_Key As String = Item_Key(litem.Name)
                Dim lbln_Km As Boolean = litem.Name.ToLower.Contains("_km_")
                If lstr_Key.Length = 0 Then Continue For
                Dim ldbl_Total As Double = 0
                For i As Integer = 0 To lcol_Rows.Count - 1
                    If lcol_Keys(i).Contains(lstr_Key) OrElse lstr_Key = "total" Then ldbl_Total += If(lbln_Km, Val(Cell_Text(lcol_Rows(i), "vl_comprimento").Replace(",", ".")) / 1000, 1)
                Next
                litem.Text = If(lbln_Km, ldbl_Total.ToString("#,##0.000"), ldbl_Total.ToString("#,##0"))
            Next
        Next
    End Sub

    ''' <summary>Botão de total da barra: mostra só as linhas da sua chave; clicado de novo, todas.</summary>
    Public Sub Tsp_Sub_Tables_Filter_Tsb_Filter_Click(ByVal sender As Object, ByVal DataGridViews() As DataGridView, ByVal Tool_Strips() As ToolStrip)
        Dim litem As ToolStripButton = TryCast(sender, ToolStripButton)
        Dim lstr_Key As String = Item_Key(sender.Name.ToString)
        '//Com CheckOnClick a marca já foi trocada antes do Click
        Dim lbln_Filter As Boolean = IsNothing(litem) OrElse litem.Checked = litem.CheckOnClick
        For Each ltsp As ToolStrip In Tool_Strips
            For Each lbtn As ToolStripButton In ltsp.Items.OfType(Of ToolStripButton)()
                lbtn.Checked = lbln_Filter AndAlso lbtn Is sender
            Next
        Next
        Dim lstr_Default As String = Owner_Default()
        For Each ldwg As DataGridView In DataGridViews
            '//Grade ligada a tabela: filtra pela visão (a linha da posição da ligação não pode ser escondida)
            Dim ldt As DataTable = TryCast(ldwg.DataSource, DataTable)
            If Not IsNothing(ldt) AndAlso ldt.Columns.Contains("id") Then
                ldt.DefaultView.RowFilter = ""
                If Not lbln_Filter Then Continue For
                Dim lcol_Ids As List(Of String) = ldwg.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso Row_Keys(r, lstr_Default).Contains(lstr_Key)).Select(Function(r) CStr(r.Cells("id").Value)).ToList
                ldt.DefaultView.RowFilter = If(lcol_Ids.Count > 0, "id IN (" & String.Join(",", lcol_Ids) & ")", "1 = 0")
                Continue For
            End If
            ldwg.CurrentCell = Nothing
            For Each lrow As DataGridViewRow In ldwg.Rows
                If Not lrow.IsNewRow Then lrow.Visible = Not lbln_Filter OrElse Row_Keys(lrow, lstr_Default).Contains(lstr_Key)
            Next
        Next
    End Sub
#End Region

#Region "Exportação"
    ''' <summary>Exporta as linhas visíveis da grade para um arquivo CSV (separado por ponto e vírgula) escolhido pelo usuário.</summary>
    Public Sub Export_DataGridView(ByVal DataGridView As DataGridView)
        Export_DataGridView({DataGridView})
    End Sub

    Public Sub Export_DataGridView(ByVal DataGridViews() As DataGridView)
        Using ldlg As New SaveFileDialog With {.Filter = "Arquivo CSV (*.csv)|*.csv", .FileName = DataGridViews(0).Name.Replace("Dwg_", "") & ".csv"}
            If ldlg.ShowDialog <> DialogResult.OK Then Exit Sub
            Dim lcol_Lines As New List(Of String)
            For Each ldwg As DataGridView In DataGridViews
                Dim lcol_Columns = ldwg.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
                lcol_Lines.Add(String.Join(";", lcol_Columns.Select(Function(c) c.HeaderText)))
                For Each lrow As DataGridViewRow In ldwg.Rows
                    If lrow.Visible AndAlso Not lrow.IsNewRow Then lcol_Lines.Add(String.Join(";", lcol_Columns.Select(Function(c) If(lrow.Cells(c.Index).FormattedValue, "").ToString.Replace(";", ","))))
                Next
            Next
            IO.File.WriteAllLines(ldlg.FileName, lcol_Lines, Text.Encoding.UTF8)
        End Using
    End Sub
#End Region

End Module
