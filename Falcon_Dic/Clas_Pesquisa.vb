Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

'// Pesquisa genérica de uma tabela: lista as linhas (com filtro) e devolve o id escolhido chamando, pelo nome,
'// o método da janela que pediu a pesquisa.
Public Module Clas_Pesquisa

    ''' <summary>Abre a pesquisa da tabela (critério do dono); o registro escolhido volta por Method(Id) da janela.</summary>
    Public Sub Search_Table_Dinamic(ByVal Form_Owner As Form, ByVal Method As Object, ByVal Table_Name As String, ByVal Criterion As String,
                                    Optional ByVal DataBase As String = "", Optional ByVal Fields As Object = Nothing, Optional ByVal Order As String = "",
                                    Optional ByVal Search_Setting As Integer = 0, Optional ByVal Multi_Select As Boolean = False,
                                    Optional ByVal Show_Inactive As Boolean = False, Optional ByVal Close_Owner As Boolean = False, Optional ByVal Title As String = "")
        Show_Search(Form_Owner, Method.ToString, Table_Name, Criterion, DataBase, {})
    End Sub

    '// Janela de pesquisa; Extra_Args segue o id na chamada de volta (ex.: a tabela, para Localizar_Sub_Tabelas).
    Friend Sub Show_Search(ByVal pForm_Owner As Form, ByVal pMethod As String, ByVal pTable As String, ByVal pCriterion As String, ByVal pDataBase As String, ByVal pExtra_Args() As Object)
        Using lfrm As New Frm_Search_Table(pTable, pCriterion, pDataBase)
            If lfrm.ShowDialog(pForm_Owner) = DialogResult.OK AndAlso lfrm.Id_Selected > 0 Then
                CallByName(pForm_Owner, pMethod, CallType.Method, New Object() {lfrm.Id_Selected}.Concat(pExtra_Args).ToArray)
            End If
        End Using
    End Sub

    '// A janela: caixa de filtro (procura em todas as colunas de texto e no id) e a grade das linhas.
    Friend Class Frm_Search_Table
        Inherits Form

        Friend Id_Selected As Double = 0
        Private ReadOnly istr_Table As String
        Private ReadOnly istr_Criterion As String
        Private ReadOnly istr_DataBase As String
        Private ReadOnly Txt_Filtro As New TextBox With {.Name = "Txt_Filtro", .Dock = DockStyle.Top}
        Private ReadOnly Dwg_Pesquisa As New DataGridView With {.Name = "Dwg_Pesquisa", .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                                 .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}
        Private ReadOnly Btn_Ok As New Button With {.Name = "Btn_Ok", .Text = "&Ok", .Dock = DockStyle.Bottom}

        Friend Sub New(ByVal pTable As String, ByVal pCriterion As String, ByVal pDataBase As String)
            istr_Table = pTable : istr_Criterion = pCriterion : istr_DataBase = pDataBase
            Name = "Frm_Search_Table"
            Text = "Pesquisa - " & Get_Table_Comment(pTable, pDataBase)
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

        '// Linhas da tabela (ou da sua visão) que contêm o texto do filtro.
        Friend Sub Load_Rows()
            Dim lstr_Source As String = If(Valid_Table_Exists("vw_" & Split_Name(istr_Table)(1), istr_DataBase), "vw_" & Split_Name(istr_Table)(1), istr_Table)
            Dim lcol_Text As List(Of String) = Get_Columns(lstr_Source, istr_DataBase).Rows.Cast(Of DataRow).
                Where(Function(r) r("column_name").ToString = "id" OrElse r("data_type").ToString Like "*char*" OrElse r("data_type").ToString.EndsWith("text")).
                Select(Function(r) "`" & r("column_name").ToString & "`").ToList
            Dim lstr_Where As String = If(If(istr_Criterion, "").Trim.Length > 0, "(" & istr_Criterion & ")", "1 = 1")
            Dim lcol_Values As New List(Of Object)
            If Txt_Filtro.Text.Trim.Length > 0 AndAlso lcol_Text.Count > 0 Then
                lstr_Where &= " AND CONCAT_WS(' ', " & String.Join(", ", lcol_Text) & ") LIKE ?"
                lcol_Values.Add("%" & Txt_Filtro.Text.Trim & "%")
            End If
            Dwg_Pesquisa.DataSource = Get_Data("SELECT * FROM " & Sql_Name(lstr_Source, istr_DataBase) & " WHERE " & lstr_Where & " ORDER BY `id` LIMIT 1000", lcol_Values.ToArray)
        End Sub

        Private Sub Choose(sender As Object, e As EventArgs)
            If Not IsNothing(Dwg_Pesquisa.CurrentRow) AndAlso Dwg_Pesquisa.Columns.Contains("id") Then
                Id_Selected = Val(Dwg_Pesquisa.CurrentRow.Cells("id").Value.ToString)
                DialogResult = DialogResult.OK
            End If
        End Sub
    End Class

End Module
