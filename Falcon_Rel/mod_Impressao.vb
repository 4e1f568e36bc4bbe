'//*************************************************************************************************
'// Stand-in for the report engine: the original printed these reports through a report renderer,
'// which is not rebuilt. Each call still computes its report's data from the database (the public
'// Build_* functions) and shows it plainly in a read-only preview window owned by the caller
'// (Frm_Preview_Report), which can save it as CSV or HTML.
'//*************************************************************************************************
Imports Falcon_Sup

Public Module mod_Impressao

#Region "Impressão"

    '// Prints the catalogue the form edits. pTable is the form's backticked table, or the form's own name.
    Public Sub Print_Cadastro_Falcon_Tipo_Modelo(pForm As Form, pTable As String, Optional pModel As Integer = 0)
        Dim lstr_Table As String = Clean_Table_Name(pTable)
        Show_Report(pForm, Get_Title(lstr_Table, Clas_Main.Integracao.BD_Falcon), Build_Cadastro_Falcon_Tipo_Modelo(Clas_Main.Integracao.BD_Falcon, lstr_Table, pModel))
    End Sub

    '// Prints a listing of a table (its vw_ view when there is one), filtered by pCriterion.
    '// pFlag: every caller passes False; kept for the callers' signature.
    Public Sub Imprimir_Listagem_Cadastros(pForm As Form, pDataBase As String, pTable As String, Optional pCriterion As String = "", Optional pFlag As Boolean = False)
        Show_Report(pForm, Get_Title(Clean_Table_Name(pTable), pDataBase), Build_Listagem_Cadastros(pDataBase, pTable, pCriterion))
    End Sub

    '// Master/detail report: the master rows pCriterion picks and, for each detail table, the rows whose
    '// link column (same position in pLinks) equals the master id.
    Public Sub Print_Prj(pForm As Form, pDataBase As String, pTable As String, pCriterion As String, pDetails As String, pLinks As String)
        Show_Report(pForm, Get_Title(Clean_Table_Name(pTable), pDataBase), Build_Prj(pDataBase, pTable, pCriterion, pDetails, pLinks).Tables.Cast(Of DataTable).ToArray)
    End Sub

    '// Prints one technical report (laudo) with the movements validated in it.
    Public Sub Print_Report(pForm As Form, pDataBase As String, pId_Laudo As Double, pTitle As String)
        Show_Report(pForm, "Laudo " & pId_Laudo & " - " & pTitle, Build_Report(pDataBase, pId_Laudo).Tables.Cast(Of DataTable).ToArray)
    End Sub

    '// Lists the technical reports (laudos) issued in the period.
    Public Sub Print_List_Report(pForm As Form, pDataBase As String, pDate_Start As Date, pDate_End As Date, pTitle As String)
        Show_Report(pForm, "Laudos de " & pDate_Start.ToString("dd/MM/yyyy") & " a " & pDate_End.ToString("dd/MM/yyyy") & " - " & pTitle, Build_List_Report(pDataBase, pDate_Start, pDate_End))
    End Sub

#End Region

#Region "Dados dos relatórios"

    '// Model 1 is the catalogue model (no system columns); any other model lists every column.
    Public Function Build_Cadastro_Falcon_Tipo_Modelo(pDataBase As String, pTable As String, pModel As Integer) As DataTable
        Dim ldt_Data As DataTable = Get_Data("SELECT * FROM " & Table_Ref(pDataBase, Clean_Table_Name(pTable)) & " ORDER BY `id`")

        If pModel = 1 Then
            For Each lstr_Column As String In {"padrao", "dt_cadastro", "id_usuario", "ds_usuario", "data_hora_usuario"}
                If ldt_Data.Columns.Contains(lstr_Column) Then ldt_Data.Columns.Remove(lstr_Column)
            Next
        End If
        Return ldt_Data
    End Function

    Public Function Build_Listagem_Cadastros(pDataBase As String, pTable As String, Optional pCriterion As String = "") As DataTable
        Dim lstr_Table As String = Clean_Table_Name(pTable)

        If Table_Exists(pDataBase, "vw_" & lstr_Table) Then lstr_Table = "vw_" & lstr_Table
        Return Get_Data("SELECT * FROM " & Table_Ref(pDataBase, lstr_Table) & IIf(pCriterion.Trim.Length > 0, " WHERE " & pCriterion, "").ToString & " ORDER BY 1")
    End Function

    Public Function Build_Prj(pDataBase As String, pTable As String, pCriterion As String, pDetails As String, pLinks As String) As DataSet
        Dim lds_Report As New DataSet
        Dim ldt_Master As DataTable = Get_Data("SELECT * FROM " & Table_Ref(pDataBase, Clean_Table_Name(pTable)) & " WHERE " & pCriterion & " ORDER BY 1")
        Dim lstr_Details() As String = pDetails.Split(","c)
        Dim lstr_Links() As String = pLinks.Split(","c)
        Dim lobj_Ids As Object() = Nothing

        ldt_Master.TableName = Clean_Table_Name(pTable)
        lds_Report.Tables.Add(ldt_Master)
        lobj_Ids = ldt_Master.Rows.Cast(Of DataRow).Select(Function(r) r("id")).ToArray

        For li_Detail As Integer = 0 To lstr_Details.Length - 1
            Dim ldt_Detail As New DataTable

            '// One placeholder per master id; no master row gives no detail row
            If lobj_Ids.Length > 0 Then
                ldt_Detail = Get_Data("SELECT * FROM " & Table_Ref(pDataBase, lstr_Details(li_Detail).Trim) & " WHERE " & Quote_Name(lstr_Links(li_Detail).Trim) & " IN (" & String.Join(",", lobj_Ids.Select(Function(o) "?")) & ") ORDER BY 1", lobj_Ids)
            End If
            ldt_Detail.TableName = lstr_Details(li_Detail).Trim
            lds_Report.Tables.Add(ldt_Detail)
        Next
        Return lds_Report
    End Function

    '// The laudo row, then the rows of each movement table (*_dmv with id_laudo) that it validated.
    Public Function Build_Report(pDataBase As String, pId_Laudo As Double) As DataSet
        Dim lds_Report As New DataSet
        Dim ldt_Laudo As DataTable = Get_Data("SELECT * FROM " & Table_Ref(pDataBase, "laudo") & " WHERE `id` = ?", pId_Laudo)

        ldt_Laudo.TableName = "laudo"
        lds_Report.Tables.Add(ldt_Laudo)

        For Each ldr_Table As DataRow In Get_Data("SELECT `TABLE_NAME` FROM information_schema.`COLUMNS` WHERE `TABLE_SCHEMA` = IF(? = '', DATABASE(), ?) AND `COLUMN_NAME` = 'id_laudo' AND `TABLE_NAME` LIKE '%\_dmv' ORDER BY 1", pDataBase, pDataBase).Rows
            Dim ldt_Dmv As DataTable = Get_Data("SELECT * FROM " & Table_Ref(pDataBase, ldr_Table(0).ToString) & " WHERE `id_laudo` = ? ORDER BY 1", pId_Laudo)

            ldt_Dmv.TableName = ldr_Table(0).ToString
            If ldt_Dmv.Rows.Count > 0 Then lds_Report.Tables.Add(ldt_Dmv)
        Next
        Return lds_Report
    End Function

    Public Function Build_List_Report(pDataBase As String, pDate_Start As Date, pDate_End As Date) As DataTable
        Return Get_Data("SELECT * FROM " & Table_Ref(pDataBase, "laudo") & " WHERE DATE(`dt_laudo`) BETWEEN ? AND ? ORDER BY `dt_laudo`, `id`", pDate_Start.Date, pDate_End.Date)
    End Function

#End Region

#Region "Rotinas internas"

    Private Function Get_Data(pSql As String, ParamArray pValues() As Object) As DataTable
        Dim lrs_Data As ADODB.Recordset = Nothing

        If Clas_MySQL.Query_Consult_Parameters(pSql, lrs_Data, pValues) AndAlso lrs_Data IsNot Nothing Then Return lrs_Data.ToDataTable()
        Return New DataTable
    End Function

    Private Function Table_Exists(pDataBase As String, pTable As String) As Boolean
        Return Get_Data("SELECT 1 FROM information_schema.`TABLES` WHERE `TABLE_SCHEMA` = IF(? = '', DATABASE(), ?) AND `TABLE_NAME` = ?", pDataBase, pDataBase, pTable).Rows.Count > 0
    End Function

    '// "`x`", "x" and "Frm_Cadastro_X" all give "x"
    Private Function Clean_Table_Name(pTable As String) As String
        Dim lstr_Name As String = pTable.Replace("`", "").Trim

        If lstr_Name.StartsWith("Frm_Cadastro_", StringComparison.OrdinalIgnoreCase) Then lstr_Name = lstr_Name.Substring(13)
        Return lstr_Name.ToLower
    End Function

    Private Function Quote_Name(pName As String) As String
        Return "`" & pName.Replace("`", "") & "`"
    End Function

    Private Function Table_Ref(pDataBase As String, pTable As String) As String
        Return IIf(pDataBase.Trim.Length > 0, Quote_Name(pDataBase) & ".", "").ToString & Quote_Name(pTable)
    End Function

    Private Function Get_Title(pTable As String, pDataBase As String) As String
        Dim lstr_Title As String = Falcon_Dic.Mod_Structure_Table.Get_Table_Comment(pTable, pDataBase)

        Return IIf(String.IsNullOrEmpty(lstr_Title), pTable, lstr_Title).ToString
    End Function

    Private Sub Show_Report(pForm As Form, pTitle As String, ParamArray pData() As DataTable)
        Using lfrm_Preview As New Frm_Preview_Report(pTitle, pData)
            lfrm_Preview.ShowDialog(pForm)
        End Using
    End Sub

#End Region

End Module
