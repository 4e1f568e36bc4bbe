'//Mod_Criterios: critério que liga uma sub-tabela (lista, grade) ao registro atual da janela dona.
Public Module Mod_Criterios

    ''' <summary>
    ''' Critério "`id_<tabela do dono>` = <Txt_Id do dono>" (vazio quando o dono não é um cadastro ou não tem registro).
    ''' Only_Active acrescenta "`ativo` = 1"; Valid_Column devolve vazio quando Table_Name (ou a sua visão) não tem a coluna.
    ''' </summary>
    Public Function Get_Criterion_Sub_Table_Dependecy(ByVal Form_Owner As Form, Optional ByVal Table_Name As String = "",
                                                      Optional ByVal Only_Active As Boolean = False, Optional ByVal Valid_Column As Boolean = False) As String
        If IsNothing(Form_Owner) Then Return ""

        '//Tabela do dono pelo nome da janela: Frm_Cadastro_Ponto_Notavel -> ponto_notavel
        Dim larr_Name() As String = Form_Owner.Name.Split({"_"c}, 3)
        If larr_Name.Length < 3 Then Return ""
        Dim lstr_Column As String = "id_" & larr_Name(2).ToLower

        Dim lctrl_Id() As Control = Form_Owner.Controls.Find("Txt_Id", True)
        If lctrl_Id.Length = 0 OrElse Not IsNumeric(lctrl_Id(0).Text) OrElse Val(lctrl_Id(0).Text) <= 0 Then Return ""

        Dim lstr_Table As String = If(Table_Name, "").Replace("`", "").Trim
        If Valid_Column AndAlso lstr_Table.Length > 0 Then
            If Not Valid_Column_Exists(lstr_Table, lstr_Column) AndAlso Not Valid_Column_Exists("vw_" & lstr_Table, lstr_Column) Then Return ""
        End If

        Return "`" & lstr_Column & "` = " & CDbl(lctrl_Id(0).Text) & If(Only_Active, " AND `ativo` = 1", "")
    End Function

End Module
