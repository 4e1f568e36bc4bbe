' Field initializers read the uf of the empresa table, the matching uf id, and the distribuidora
' and conjunto eletrico ids flagged padrao = 1; on load the form takes its owner's icon.
Imports Falcon_Sup
Partial Public Class frm_Converte_Seccionador
    Private istr_UF As String = Clas_Main.GetValorCampoTabela("uf", Clas_Main.Integracao.BD_Falcon & ".`empresa`", "", "", True)
    ''' <summary>
    ''' This depends on istr_UF already holding a value, which holds because field initializers run
    ''' in declaration order; doubling single quotes keeps the value inside the quoted literal.
    ''' </summary>
    Private idbl_id_uf As Double = Clas_Main.GetValorCampoTabela("id", Clas_Main.Integracao.BD_Cep_Nss & ".`uf`", "`sigla` = '" & Replace(istr_UF, "'", "''") & "'", 0, True)
    Private idbl_id_distribuidora As Double = Clas_Main.GetValorCampoTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Distribuidora, "`padrao` = 1", 0, False)
    Private idbl_id_conjunto_eletrico As Double = Clas_Main.GetValorCampoTabela("`id`", Clas_Main.Integracao.BD_Falcon & "." & Falcon_Dic.Clas_Pad_Pesq.istrTabela_Conjunto_Eletrico, "`padrao` = 1", 0, False)

    Private Sub frm_Converte_Seccionador_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A form shown without an owner keeps its own icon.
        If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon
    End Sub

End Class
