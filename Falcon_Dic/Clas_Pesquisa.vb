Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

'// Pesquisa genérica de uma tabela: lista as linhas (com filtro) e devolve o id escolhido chamando, pelo nome,
'// o método da janela que pediu a pesquisa.
Public Module Clas_Pesquisa

    ''' <summary>
    ''' Abre a pesquisa da tabela (critério do dono); o registro escolhido (ou cada um, com Multi_Select) volta por Method(Id) da janela.
    ''' Fields (lista de colunas) e Order mostram as colunas e a ordem do chamador; sem Fields, as colunas de Search_Setting. Linhas
    ''' inativas só com Show_Inactive; Close_Owner fecha a janela depois da escolha; Title é o título da pesquisa.
    ''' </summary>
    Public Sub Search_Table_Dinamic(ByVal Form_Owner As Form, ByVal Method As Object, ByVal Table_Name As String, ByVal Criterion As String,
                                    Optional ByVal DataBase As String = "", Optional ByVal Fields As Object = Nothing, Optional ByVal Order As String = "",
                                    Optional ByVal Search_Setting As Integer = 0, Optional ByVal Multi_Select As Boolean = False,
                                    Optional ByVal Show_Inactive As Boolean = False, Optional ByVal Close_Owner As Boolean = False, Optional ByVal Title As String = "")
        If Show_Search(Form_Owner, Method.ToString, Table_Name, Criterion, DataBase, {}, Fields, Order, Search_Setting, Multi_Select, Show_Inactive, Title) AndAlso Close_Owner Then Form_Owner.Close()
    End Sub

    '// Janela de pesquisa; Extra_Args segue o id na chamada de volta (ex.: a tabela, para Localizar_Sub_Tabelas); Id_Box recebe antes o id.
    Friend Function Show_Search(ByVal pForm_Owner As Form, ByVal pMethod As String, ByVal pTable As String, ByVal pCriterion As String, ByVal pDataBase As String, ByVal pExtra_Args() As Object,
                                Optional ByVal pFields As Object = Nothing, Optional ByVal pOrder As String = "", Optional ByVal pSearch_Setting As Integer = 0,
                                Optional ByVal pMulti_Select As Boolean = False, Optional ByVal pShow_Inactive As Boolean = False, Optional ByVal pTitle As String = "",
                                Optional ByVal pId_Box As Control = Nothing) As Boolean
        Using lfrm As New Frm_Search_Table(pTable, pCriterion, pDataBase, pFields, pOrder, pSearch_Setting, pMulti_Select, pShow_Inactive, pTitle)
            If lfrm.ShowDialog(pForm_Owner) <> DialogResult.OK OrElse lfrm.Ids_Selected.Count = 0 Then Return False
            For Each ldbl_Id As Double In lfrm.Ids_Selected
                If Not IsNothing(pId_Box) Then pId_Box.Text = ldbl_Id.ToString
                CallByName(pForm_Owner, pMethod, CallType.Method, New Object() {ldbl_Id}.Concat(pExtra_Args).ToArray)
            Next
            Return True
        End Using
    End Function

    '// A janela: caixa de filtro (procura em todas as colunas de texto e no id) e a grade das linhas.
    Friend Class Frm_Search_Table
        Inherits Form

        Friend ReadOnly Ids_Selected As New List(Of Double)
        Private ReadOnly istr_Table As String
        Private ReadOnly istr_Criterion As String
        Private ReadOnly istr_DataBase As String
        Private ReadOnly iobj_Fields As Object
        Private ReadOnly istr_Order As String
        Private ReadOnly iint_Search_Setting As Integer
        Private ReadOnly ibln_Show_Inactive As Boolean
        Private ReadOnly Txt_Filtro As New TextBox With {.Name = "Txt_Filtro", .Dock = DockStyle.Top}
        Private ReadOnly Dwg_Pesquisa As New DataGridView With {.Name = "Dwg_Pesquisa", .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                                 .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}
        Private ReadOnly Btn_Ok As New Button With {.Name = "Btn_Ok", .Text = "&Ok", .Dock = DockStyle.Bottom}

        Friend Sub New(ByVal pTable As String, ByVal pCriterion As String, ByVal pDataBase As String, ByVal pFields As Object, ByVal pOrder As String,
                       ByVal pSearch_Setting As Integer, ByVal pMulti_Select As Boolean, ByVal pShow_Inactive As Boolean, ByVal pTitle As String)
            istr_Table = pTable : istr_Criterion = pCriterion : istr_DataBase = pDataBase
            iobj_Fields = pFields : istr_Order = If(pOrder, "") : iint_Search_Setting = pSearch_Setting : ibln_Show_Inactive = pShow_Inactive
            Dwg_Pesquisa.MultiSelect = pMulti_Select
            Name = "Frm_Search_Table"
            Text = "Pesquisa - " & If(If(pTitle, "").Trim.Length > 0, pTitle, Get_Table_Comment(pTable, pDataBase))
            Size = New Drawing.Size(700, 450)
            StartPosition = FormStartPosition.CenterParent
            KeyPreview = True
            Controls.AddRange({Dwg_Pesquisa, Txt_Filtro, Btn_Ok})
            AcceptButton = Btn_Ok
            AddHandler Txt_Filtro.TextChanged, Sub() Load_Rows()
            AddHandler Dwg_Pesquisa.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then Btn_Ok.PerformClick()
            AddHandler Btn_Ok.Click, AddressOf Choose
            AddHandler KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape Then Close()
            Load_Rows()
        End Sub

        '// Linhas da tabela (ou da sua visão) que contêm o texto do filtro, com as colunas e a ordem pedidas (o id sempre).
        Friend Sub Load_Rows()
            Dim lstr_Source As String = If(Valid_Table_Exists("vw_" & Split_Name(istr_Table)(1), istr_DataBase), "vw_" & Split_Name(istr_Table)(1), istr_Table)
            Dim lcol_Text As List(Of String) = Get_Columns(lstr_Source, istr_DataBase).Rows.Cast(Of DataRow).
                Where(Function(r) r("column_name").ToString = "id" OrElse r("data_type").ToString Like "*char*" OrElse r("data_type").ToString.EndsWith("text")).
                Select(Function(r) "`" & r("column_name").ToString & "`").ToList
            Dim lstr_Where As String = If(If(istr_Criterion, "").Trim.Length > 0, "(" & istr_Criterion & ")", "1 = 1")
            If Not ibln_Show_Inactive AndAlso Valid_Column_Exists(lstr_Source, "ativo", istr_DataBase) Then lstr_Where &= " AND `ativo` = 1"
            Dim lcol_Shown As List(Of String) = If(IsNothing(iobj_Fields), Get_Columns_Setting(lstr_Source, iint_Search_Setting, istr_DataBase).Select(Function(r) r("column_name").ToString),
                If(TypeOf iobj_Fields Is String, iobj_Fields.ToString.Split(","c), CType(iobj_Fields, IEnumerable).Cast(Of Object).Select(Function(o) o.ToString))).
                Select(Function(c) c.Replace("`", "").Trim).Where(Function(c) c.Length > 0).ToList
            If Not lcol_Shown.Contains("id") Then lcol_Shown.Insert(0, "id")
            Dim lcol_Values As New List(Of Object)
            If Txt_Filtro.Text.Trim.Length > 0 AndAlso lcol_Text.Count > 0 Then
                lstr_Where &= " AND CONCAT_WS(' ', " & String.Join(", ", lcol_Text) & ") LIKE ?"
                lcol_Values.Add("%" & Txt_Filtro.Text.Trim & "%")
            End If
            Dwg_Pesquisa.DataSource = Get_Data("SELECT `" & String.Join("`, `", lcol_Shown) & "` FROM " & Sql_Name(lstr_Source, istr_DataBase) & " WHERE " & lstr_Where &
                                               " ORDER BY " & If(istr_Order.Trim.Length > 0, istr_Order, "`id`") & " LIMIT 1000", lcol_Values.ToArray)
        End Sub

        Private Sub Choose(sender As Object, e As EventArgs)
            If Not IsNothing(Dwg_Pesquisa.CurrentRow) AndAlso Dwg_Pesquisa.Columns.Contains("id") Then
                Dim lcol_Rows As IEnumerable(Of DataGridViewRow) = If(Dwg_Pesquisa.SelectedRows.Count > 0, Dwg_Pesquisa.SelectedRows.Cast(Of DataGridViewRow).OrderBy(Function(r) r.Index), {Dwg_Pesquisa.CurrentRow})
                Ids_Selected.AddRange(lcol_Rows.Select(Function(r) Val(r.Cells("id").Value.ToString)).Where(Function(d) d > 0))
                DialogResult = DialogResult.OK
            End If
        End Sub
    End Class

End Module
