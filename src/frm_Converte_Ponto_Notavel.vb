' Reads default lookup ids from the database while the form is built, and gives it its owner's
' icon on load.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Pad_Pesq

Partial Public Class frm_Converte_Ponto_Notavel
    Private istr_UF As String = GetValorCampoTabela("uf", Integracao.BD_Falcon & ".`empresa`", "", "", True)
    ''' <summary>
    ''' Must follow istr_UF, which initializers set in declaration order; quotes are doubled so the
    ''' sigla stays inside the SQL literal.
    ''' </summary>
    Private idbl_id_uf As Double = GetValorCampoTabela("id", Integracao.BD_Cep_Nss & ".`uf`", "`sigla` = '" & Replace(istr_UF, "'", "''") & "'", 0, True)
    ''' <summary>
    ''' Picks the row flagged padrao = 1.
    ''' </summary>
    Private idbl_id_distribuidora As Double = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & istrTabela_Distribuidora, "`padrao` = 1", 0, False)
    Private idbl_id_conjunto_eletrico As Double = GetValorCampoTabela("`id`", Integracao.BD_Falcon & "." & istrTabela_Conjunto_Eletrico, "`padrao` = 1", 0, False)

    Private Sub frm_Converte_Ponto_Notavel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A form shown without an owner keeps its own icon.
        If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon
    End Sub

End Class
