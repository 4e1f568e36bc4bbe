'//Mod_Search_Setting: quais colunas de uma tabela entram numa pesquisa ou numa grade.
Public Module Mod_Search_Setting

    Public Const SS_All As Integer = 0              '//Todas as colunas
    Public Const SS_Visible_Grid As Integer = 1     '//Sem as colunas de sistema
    Public Const SS_Visible_Search As Integer = 2   '//Só as colunas com comentário (título); sem nenhuma, id, sigla e descricao

    Private ReadOnly iarr_System_Columns() As String = {"padrao", "ativo", "dt_cadastro", "id_usuario", "ds_usuario", "data_hora_usuario"}

    '//Linhas de information_schema das colunas da tabela que a configuração deixa ver.
    Friend Function Get_Columns_Setting(ByVal Table_Name As String, ByVal Search_Setting As Integer, Optional ByVal DataBase As String = "") As List(Of DataRow)
        Dim lcol As New List(Of DataRow)
        Dim ldt As DataTable = Get_Columns(Table_Name, DataBase)
        For Each lrow As DataRow In ldt.Rows
            Select Case Search_Setting
                Case SS_Visible_Grid : If iarr_System_Columns.Contains(lrow("column_name").ToString) Then Continue For
                Case SS_Visible_Search : If lrow("column_comment").ToString.Trim.Length = 0 Then Continue For
            End Select
            lcol.Add(lrow)
        Next
        If lcol.Count = 0 AndAlso Search_Setting = SS_Visible_Search Then
            lcol.AddRange(ldt.Rows.Cast(Of DataRow).Where(Function(r) {"id", "sigla", "descricao"}.Contains(r("column_name").ToString)))
        End If
        Return lcol
    End Function

    ''' <summary>
    ''' Lista "`coluna`, ..." para um SELECT (With_Header: `coluna` AS `comentário`; With_Table_Name: `tabela`.`coluna`); "*" quando a tabela não tem colunas.
    ''' </summary>
    Public Function Get_Columns_Name_Table_Name(ByVal Table_Name As String, ByVal Search_Setting As Object, Optional ByVal DataBase As String = "",
                                                Optional ByVal With_Header As Boolean = False, Optional ByVal With_Table_Name As Boolean = False) As String
        Dim lstr_Table As String = If(Table_Name, "").Replace("`", "").Trim
        Dim lcol As New List(Of String)
        For Each lrow As DataRow In Get_Columns_Setting(lstr_Table, CInt(Val(Search_Setting)), DataBase)
            Dim lstr As String = If(With_Table_Name, "`" & lstr_Table & "`.", "") & "`" & lrow("column_name").ToString & "`"
            Dim lstr_Comment As String = lrow("column_comment").ToString.Replace("`", "").Trim
            If With_Header AndAlso lstr_Comment.Length > 0 Then lstr &= " AS `" & lstr_Comment & "`"
            lcol.Add(lstr)
        Next
        Return If(lcol.Count = 0, "*", String.Join(", ", lcol))
    End Function

End Module
