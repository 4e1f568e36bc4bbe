'//Mod_DataGridView_Not_DataSource: grades sem DataSource montadas pela estrutura da tabela (as telas incluem as linhas).
Public Module Mod_DataGridView_Not_DataSource

    ''' <summary>
    ''' Recria as colunas da grade com as colunas da tabela (nome = coluna, título = comentário); With_Rows também copia as linhas.
    ''' </summary>
    Public Sub Load_Tables_DataGridView_Not_DataSource(ByVal DataGridView_Owner As DataGridView, ByVal Table_Name As Object, ByVal With_Rows As Boolean,
                                                       ByVal DataBase As String, ByVal Search_Setting As Object)
        Dim lcol_Columns As List(Of DataRow) = Get_Columns_Setting(CStr(Table_Name), CInt(Val(Search_Setting)), DataBase)
        With DataGridView_Owner
            .DataSource = Nothing
            .Rows.Clear()
            .Columns.Clear()
            For Each lrow As DataRow In lcol_Columns
                Dim lstr_Comment As String = lrow("column_comment").ToString.Trim
                Dim lint As Integer = .Columns.Add(lrow("column_name").ToString, If(lstr_Comment.Length > 0, lstr_Comment, lrow("column_name").ToString))
                .Columns(lint).DataPropertyName = lrow("column_name").ToString
            Next
            If Not With_Rows OrElse lcol_Columns.Count = 0 Then Exit Sub
            For Each ldr As DataRow In Get_Data("SELECT " & Get_Columns_Name_Table_Name(CStr(Table_Name), Search_Setting, DataBase) & " FROM " & Sql_Name(CStr(Table_Name), DataBase)).Rows
                .Rows.Add(ldr.ItemArray)
            Next
        End With
    End Sub

End Module
