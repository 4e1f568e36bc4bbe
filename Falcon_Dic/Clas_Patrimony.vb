Imports Falcon_Sup

'// Patrimônio (MCPSE) dos cadastros e unidades ligadas ao ponto notável.
Public Module Clas_Patrimony

    '// Recarrega os campos de patrimônio (tuc, a1..a6, uar, ti, sc, cm, odi ...) do registro aberto na janela.
    Public Sub Set_Field_Mcpse(ByVal pForm As Form, ByVal pTable As String)
        Dim lTable As String = pTable.Replace("`", "")
        If lTable.StartsWith("vw_") Then lTable = lTable.Substring(3)
        Dim lId As Double = 0
        For Each lCtl As Control In pForm.Controls.Find("Txt_Id", True)
            lId = Mv_Num(lCtl.Text)
        Next
        If lId <= 0 OrElse Mv_Columns(lTable & "_pat").Count = 0 Then Exit Sub
        Dim lTb As DataTable = Mv_Table("SELECT * FROM `" & lTable & "_pat` WHERE `id` = ?", lId)
        If lTb.Rows.Count = 0 Then Exit Sub
        For Each lCol As DataColumn In lTb.Columns
            If lCol.ColumnName = "id" Then Continue For
            For Each lCtl As Control In pForm.Controls.Find("Txt_" & lCol.ColumnName, True)
                lCtl.Text = If(IsDBNull(lTb.Rows(0)(lCol)), "", CStr(lTb.Rows(0)(lCol)))
            Next
        Next
    End Sub

    '// Unidade transformadora instalada no ponto notável (na posição, quando informada) da subestação e alimentador.
    Public Function Get_Id_Un_Transformer_In_Notable_Point(ByVal pId As Double, ByVal pPosition As Integer, ByVal pSubstation As Object, ByVal pFeeder As Object) As String
        Return Mv_Num(Mv_Value("SELECT `id` AS `v` FROM `un_transformador_dlo` WHERE `id_ponto_notavel` = ? AND (? = 0 OR `posicao` = ?) AND (? = 0 OR `id_subestacao` = ?) AND (? = 0 OR `id_alimentador` = ?) LIMIT 1",
                               pId, pPosition, pPosition, Mv_Num(pSubstation), Mv_Num(pSubstation), Mv_Num(pFeeder), Mv_Num(pFeeder))).ToString
    End Function

    '// Unidade seccionadora que alimenta a unidade transformadora.
    Public Function Get_Id_Un_Seccionador_In_Un_Transformer(ByVal pId As Object, ByVal pSubstation As Object, ByVal pFeeder As Object) As String
        Return Mv_Num(Mv_Value("SELECT `id_un_seccionador` AS `v` FROM `un_transformador_dlo` WHERE `id` = ?", Mv_Num(pId))).ToString
    End Function

End Module
