Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

'// Estrutura das tabelas (information_schema) e o acesso ao banco que o dicionário usa: todo SQL passa pela
'// conexão do Falcon_Sup, com os valores como parâmetros e uma chamada por vez (duas janelas carregam os seus
'// campos numa thread de fundo enquanto a thread da janela pesquisa: a do Pat e a de controle de movimentos).
Public Module Mod_Structure_Table

#Region "Declarações"
    Public Const Cero As Double = 0

    Friend ReadOnly Lock_Db As New Object
    Private ReadOnly icol_Columns As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)
#End Region

#Region "Acesso ao banco"
    '// Linhas de um SELECT com parâmetros `?` (tabela vazia quando falha).
    Friend Function Get_Data(ByVal pSql As String, ParamArray pValues() As Object) As DataTable
        Dim lrs As New ADODB.Recordset
        SyncLock Lock_Db
            If Clas_MySQL.Query_Consult_Parameters(pSql, lrs, pValues) AndAlso lrs.State = ADODB.ObjectStateEnum.adStateOpen Then Return lrs.ToDataTable()
        End SyncLock
        Return New DataTable
    End Function

    '// Executa um comando com parâmetros `?`; devolve as linhas afetadas.
    Friend Function Exec_Sql(ByVal pSql As String, ParamArray pValues() As Object) As Integer
        SyncLock Lock_Db
            Return Clas_MySQL.Execute_Parameters(pSql, pValues)
        End SyncLock
    End Function

    '// Primeiro valor de um SELECT (Nothing quando não há linha).
    Friend Function Get_Scalar(ByVal pSql As String, ParamArray pValues() As Object) As Object
        Dim ldt As DataTable = Get_Data(pSql, pValues)
        If ldt.Rows.Count = 0 OrElse IsDBNull(ldt.Rows(0)(0)) Then Return Nothing
        Return ldt.Rows(0)(0)
    End Function
#End Region

#Region "Nomes"
    '// "`db`.`tabela`", "db.tabela" ou "tabela" -> {banco, tabela}; o banco padrão é o BD_Falcon.
    Friend Function Split_Name(ByVal pTable As String, Optional ByVal pDataBase As String = "") As String()
        Dim lstr_Name As String = If(pTable, "").Replace("`", "").Trim
        Dim lstr_Db As String = If(pDataBase, "").Replace("`", "").Trim
        If lstr_Name.Contains(".") Then
            lstr_Db = lstr_Name.Substring(0, lstr_Name.IndexOf("."))
            lstr_Name = lstr_Name.Substring(lstr_Name.IndexOf(".") + 1)
        End If
        lstr_Name = lstr_Name.ToLower
        '//Tabelas de endereço (cep_cidade, cidade, ...) ficam no banco do CEP
        If lstr_Db.Length = 0 AndAlso Is_Cep_Table(lstr_Name) Then
            lstr_Db = Integracao.BD_Cep_Nss
            If lstr_Name.StartsWith("cep_") Then lstr_Name = lstr_Name.Substring(4)
        End If
        If lstr_Db.Length = 0 Then lstr_Db = Integracao.BD_Falcon
        Return {lstr_Db, lstr_Name}
    End Function

    '// uf, cidade, distrito, bairro, logradouro, tplogra, com ou sem o prefixo "cep_" dos controles.
    Friend Function Is_Cep_Table(ByVal pName As String) As Boolean
        Dim lstr_Name As String = If(pName, "").Replace("`", "").Trim.ToLower
        If lstr_Name.StartsWith("cep_") Then lstr_Name = lstr_Name.Substring(4)
        Return {Clas_Objetos.CO_Table_Cep_Uf, Clas_Objetos.CO_Table_Cep_Cidade, Clas_Objetos.CO_Table_Cep_Distrito, Clas_Objetos.CO_Table_Cep_Bairro,
                Clas_Objetos.CO_Table_Cep_Logradouro, Clas_Objetos.CO_Table_Cep_TpLogra}.Contains(lstr_Name, StringComparer.OrdinalIgnoreCase)
    End Function

    '// Nome qualificado para o texto do SQL: `banco`.`tabela`.
    Friend Function Sql_Name(ByVal pTable As String, Optional ByVal pDataBase As String = "") As String
        Dim lstr() As String = Split_Name(pTable, pDataBase)
        Return "`" & lstr(0) & "`.`" & lstr(1) & "`"
    End Function
#End Region

#Region "Estrutura"
    ''' <summary>True quando a tabela ou a visão existe (banco opcional).</summary>
    Public Function Valid_Table_Exists(ByVal Table_Name As String, Optional ByVal DataBase As String = "") As Boolean
        Dim lstr() As String = Split_Name(Table_Name, DataBase)
        If lstr(1).Length = 0 Then Return False
        Return Get_Data("SELECT 1 FROM information_schema.tables WHERE table_schema = ? AND table_name = ?", lstr(0), lstr(1)).Rows.Count > 0
    End Function

    ''' <summary>True quando a coluna existe na tabela.</summary>
    Public Function Valid_Column_Exists(ByVal Table_Name As String, ByVal Column_Name As String, Optional ByVal DataBase As String = "") As Boolean
        Return Not IsNothing(Get_Column(Table_Name, Column_Name, DataBase))
    End Function

    ''' <summary>Comentário da tabela (título legível); sem comentário, o nome com as palavras capitalizadas.</summary>
    Public Function Get_Table_Comment(ByVal Table_Name As String, Optional ByVal DataBase As String = "") As String
        Dim lstr() As String = Split_Name(Table_Name, DataBase)
        Dim lobj As Object = Get_Scalar("SELECT table_comment FROM information_schema.tables WHERE table_schema = ? AND table_name = ?", lstr(0), lstr(1))
        Dim lstr_Comment As String = If(IsNothing(lobj), "", lobj.ToString.Trim)
        If lstr_Comment.Length = 0 OrElse lstr_Comment.ToUpper = "VIEW" Then
            lstr_Comment = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(lstr(1).Replace("vw_", "").Replace("_", " "))
        End If
        Return lstr_Comment
    End Function

    '// Colunas da tabela/visão (column_name, data_type, numeric_scale, is_nullable, column_default, extra, column_comment), guardadas por tabela.
    Friend Function Get_Columns(ByVal pTable As String, Optional ByVal pDataBase As String = "") As DataTable
        Dim lstr() As String = Split_Name(pTable, pDataBase)
        Dim lstr_Key As String = lstr(0) & "." & lstr(1)
        SyncLock icol_Columns
            If icol_Columns.ContainsKey(lstr_Key) Then Return icol_Columns(lstr_Key)
        End SyncLock
        Dim ldt As DataTable = Get_Data("SELECT LOWER(column_name) AS column_name, data_type, numeric_scale, is_nullable, column_default, extra, column_comment " &
                                        "FROM information_schema.columns WHERE table_schema = ? AND table_name = ? ORDER BY ordinal_position", lstr(0), lstr(1))
        If ldt.Rows.Count > 0 Then
            SyncLock icol_Columns
                icol_Columns(lstr_Key) = ldt
            End SyncLock
        End If
        Return ldt
    End Function

    Friend Function Get_Column(ByVal pTable As String, ByVal pColumn As String, Optional ByVal pDataBase As String = "") As DataRow
        Dim lstr_Column As String = If(pColumn, "").Replace("`", "").Trim.ToLower
        For Each lrow As DataRow In Get_Columns(pTable, pDataBase).Rows
            If lrow("column_name").ToString = lstr_Column Then Return lrow
        Next
        Return Nothing
    End Function

    '// Coluna ligada a um controle pelo nome: Txt_Id_Regiao -> id_regiao, Chk_Ativo -> ativo, Dtp_Dt_Instalacao -> dt_instalacao.
    Friend Function Get_Column_Name(ByVal pControl As Control) As String
        If TypeOf pControl Is Label OrElse TypeOf pControl Is ButtonBase AndAlso Not TypeOf pControl Is CheckBox AndAlso Not TypeOf pControl Is RadioButton Then Return ""
        Dim lstr_Name As String = pControl.Name
        If Not lstr_Name.Contains("_") Then Return ""
        Select Case lstr_Name.Substring(0, lstr_Name.IndexOf("_")).ToLower
            Case "txt", "chk", "dtp", "cbx", "cmb", "msk", "nud", "rbt", "rtb"
                Return lstr_Name.Substring(lstr_Name.IndexOf("_") + 1).ToLower
        End Select
        Return ""
    End Function
#End Region

End Module
